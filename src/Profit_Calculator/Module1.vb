Namespace Profit_Calculator
Module Module1

    Public strProgramDataFolder As String

    Public Sub Main()
        Application.EnableVisualStyles()

        Dim myfrm As New WindowsApplication1.Form1
        myfrm.Show()
        Application.Run(New Form1)
    End Sub

    '#####################################################################################################################################
    Public Sub KillApp()
        ' Application.Exit inside FormClosing raises FormClosing again under Mono; End stops at once.
        End
    End Sub

End Module
End Namespace
