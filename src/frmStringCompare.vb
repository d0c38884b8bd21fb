''' <summary>
''' Compares two text box entries for equality, reports Identical or Different, and echoes both into
''' labels, while Clear empties all four controls.
''' </summary>
Public Class frmStringCompare

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click

        Dim Compare1 As String = txtString1.Text
        Dim Compare2 As String = txtString2.Text
        ' Names string 1 when the first is empty, otherwise string 2; the comparison below still
        ' runs after this message.
        If Compare1 = String.Empty Or Compare2 = String.Empty Then
            MessageBox.Show("Insert String " & If(Compare1 = String.Empty, 1, 2) & ", Do not leave it empty")
        End If
        If Compare1 = Compare2 Then
            MessageBox.Show("Identical")
        Else
            MessageBox.Show("Different")
        End If

        lblConvert1.Text = Compare1
        ' Only the second echo is trimmed, while the comparison used the untrimmed text, so "a"
        ' against "a " is reported Different.
        lblConvert2.Text = Compare2.Trim
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtString1.Text = String.Empty
        txtString2.Text = String.Empty
        lblConvert1.Text = String.Empty
        lblConvert2.Text = String.Empty
    End Sub

End Class
