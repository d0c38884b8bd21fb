''' <summary>
''' These tests drive the program's three forms through the Ui helpers. Most build a form, show it,
''' check controls or fill text boxes, click a button, and compare the message-box texts that the
''' click returns, in the order they appeared. The closing and startup tests go through RunMain
''' instead, which runs the program's Main and returns the form it opened. RunMain tags a form only
''' if it is still open on the next timer tick, so a null Tag means the form closed itself.
''' </summary>
Public Class frmMenuKantinTests

    <Fact>
    Sub PesanShowsOrderAndTotalWithDiscountAndTax()
        Using form As New frmMenuKantin()
            form.Show()
            ' The 5% discount and the 10% tax are both taken from the 35000 subtotal: 35000 - 1750
            ' + 3500 = 36750.
            Check(form, "rbMieGoreng", "rbJus", "cbkMataSapi", "cbkGula")
            ' 15000 + 12000 + 5000 + 3000 = 35000, less 5% plus 10%.
            Assert.Equal({"Your Order Is: Mie Goreng,Jus Jeruk,With Extra Telur Mata Sapi,Gula Cair",
                          "Your Total Price Is Rp.36750"}, Click(form, "btnPesan"))
        End Using
    End Sub

    <Fact>
    Sub PesanPromptsForMissingFoodAndDrink()
        Using form As New frmMenuKantin()
            form.Show()
            ' Showing the form checks the first food, for a user too; Clear unchecks it.
            Click(form, "btnClear")
            Assert.Equal({"You haven't Pick a Food", "You haven't Pick a drink", "Start By Picking a Food from the Menu"},
                         Click(form, "btnPesan"))
            Check(form, "rbNasiGoreng")
            ' Once a food is picked, the food prompt and its hint drop out, leaving only the drink
            ' prompts.
            Assert.Equal({"You haven't Pick a drink", "Pick a Drink from the Menu"}, Click(form, "btnPesan"))
        End Using
    End Sub

    <Fact>
    Sub ClearUnchecksEveryChoice()
        Using form As New frmMenuKantin()
            form.Show()
            Check(form, "rbNasiGoreng", "rbTeh", "cbkMataSapi", "cbkGula")
            Click(form, "btnClear")
            Assert.Empty(Checked(form))
        End Using
    End Sub

    <Fact>
    Sub CloseEndsTheProgram()
        Dim form = RunMain(Sub(f) Click(f, "btnClose"))
        Assert.IsType(Of frmMenuKantin)(form)
        ' The Close button ended Main's message loop before RunMain's second tick could close the
        ' form.
        Assert.Null(form.Tag)
    End Sub

End Class

Public Class frmObjRadChkTests

    <Fact>
    Sub ProcessShowsDrinkWithExtrasOrPrompts()
        Using form As New frmObjRadChk()
            form.Show()
            Assert.Equal({"You Haven't Pick your Menu", "Pick A Menu"}, Click(form, "btnProcess"))
            Check(form, "rbTea", "chkMocha", "chkAmaretto")
            Assert.Equal({"Your Order:Tea Extra: Mocha,Amaretto"}, Click(form, "btnProcess"))
        End Using
    End Sub

    <Fact>
    Sub CancelUnchecksEveryChoice()
        Using form As New frmObjRadChk()
            form.Show()
            Check(form, "rbCoffee", "chkWhipped", "chkMocha", "chkAmaretto")
            Click(form, "btnCancel")
            Assert.Empty(Checked(form))
        End Using
    End Sub

    <Fact>
    Sub MainOpensTheFormNamedByItsArgument()
        ' The action closes the form at once, so Main returns and RunMain yields the form that the
        ' argument selected.
        Assert.IsType(Of frmObjRadChk)(RunMain(Sub(f) f.Close(), "frmObjRadChk"))
    End Sub

End Class

Public Class frmStringCompareTests

    ''' <summary>
    ''' Fills both text boxes before the click, because Process reads them when it runs.
    ''' </summary>
    Private Function Process(ByVal form As Form, ByVal string1 As String, ByVal string2 As String) As List(Of String)
        form.Controls("txtString1").Text = string1
        form.Controls("txtString2").Text = string2
        Return Click(form, "btnProcess")
    End Function

    <Fact>
    Sub ProcessComparesAndEchoesBothStrings()
        Using form As New frmStringCompare()
            form.Show()
            Assert.Equal({"Identical"}, Process(form, "kantin", "kantin"))
            Assert.Equal({"Different"}, Process(form, "kantin", " kantin "))
            ' The echo labels show both strings without their padding, even though the comparison
            ' above found them different.
            Assert.Equal({"kantin", "kantin"}, {form.Controls("lblConvert1").Text, form.Controls("lblConvert2").Text})
            ' An empty second string raises a prompt, and the comparison still runs afterwards.
            Assert.Equal({"Insert String 2, Do not leave it empty", "Different"}, Process(form, "kantin", ""))
        End Using
    End Sub

    <Fact>
    Sub ClearEmptiesFieldsAndEchoes()
        Using form As New frmStringCompare()
            form.Show()
            Process(form, "kantin", "menu")
            Click(form, "btnClear")
            Assert.All({"txtString1", "txtString2", "lblConvert1", "lblConvert2"}, Sub(name) Assert.Empty(form.Controls(name).Text))
        End Using
    End Sub

End Class
