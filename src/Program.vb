Module Program

    ' Opens the form named by the first argument; with none, the canteen menu.
    Sub Main(ByVal args As String())
        Select Case If(args.Length > 0, args(0), String.Empty)
            Case "frmObjRadChk"
                Application.Run(New frmObjRadChk())
            Case "frmStringCompare"
                Application.Run(New frmStringCompare())
            Case Else
                Application.Run(New frmMenuKantin())
        End Select
    End Sub

End Module
