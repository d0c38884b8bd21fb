''' <summary>
''' Builds a drink order summary: one drink from the radio buttons and any extras from the check
''' boxes, shown in a message box, while Cancel clears every choice. The process handler grows a
''' base string with the drink name and one string per extra, then joins and trims them. An emptied
''' base string marks a missing drink and switches the handler to a prompt instead.
''' </summary>
Public Class frmObjRadChk

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Dim strCombine1 As String = "Your Order:"
        Dim strCombine2, strCombine3, strCombine4 As String
        strCombine2 = String.Empty
        strCombine3 = String.Empty
        strCombine4 = String.Empty

        If rbCoffee.Checked Then
            strCombine1 += "Coffee "
        ElseIf rbTea.Checked Then
            strCombine1 += "Tea "
        ElseIf rbSoftDrink.Checked Then
            strCombine1 += "Soft Drink "
        ElseIf rbCoffee.Checked = False Then
            strCombine1 = String.Empty
            MessageBox.Show("You Haven't Pick your Menu")
        ElseIf rbTea.Checked = False Then
            strCombine1 = String.Empty
            MessageBox.Show("You Haven't Pick your Menu")
        ElseIf rbSoftDrink.Checked = False Then
            strCombine1 = String.Empty
            MessageBox.Show("You Haven't Pick your Menu")
        End If

        If chkWhipped.Checked Then
            strCombine2 += "Whipped Cream,"
        End If

        If chkMocha.Checked Then
            strCombine3 += "Mocha,"
        End If

        If chkAmaretto.Checked Then
            strCombine4 += "Amaretto, "
        End If
        ' Each unchecked extra adds one space so the joined text ends with two characters to drop,
        ' e.g. Coffee with only Mocha gives "Your Order:Coffee Extra: Mocha, " and shows "Your
        ' Order:Coffee Extra: Mocha".
        If chkWhipped.Checked = False Then
            strCombine2 += " "
        End If
        If chkMocha.Checked = False Then
            strCombine3 += " "
        End If
        If chkAmaretto.Checked = False Then
            strCombine4 += " "
        End If

        If strCombine1 <> String.Empty Then
            strCombine1 = strCombine1 & "Extra:" & strCombine2 & strCombine3 & strCombine4
            ' Drops the last two characters, e.g. "Amaretto, " loses ", "; with no extras the
            ' three spaces become one. A comma left before them, as after a lone Whipped Cream, goes too.
            MessageBox.Show(strCombine1.Remove(strCombine1.Length - 2).TrimEnd(","c))
        End If

        If strCombine1 = String.Empty Then
            MessageBox.Show("Pick A Menu")
        End If

    End Sub

    ''' <summary>
    ''' Unchecks all three drinks and all three extras, returning the form to having nothing chosen.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        rbCoffee.Checked = False
        rbSoftDrink.Checked = False
        rbTea.Checked = False

        chkWhipped.Checked = False
        chkMocha.Checked = False
        chkAmaretto.Checked = False
    End Sub
End Class
