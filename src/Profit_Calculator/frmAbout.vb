Namespace Profit_Calculator
''' <summary>
''' Load copies the fields into the labels only once, so the caller must set both before the form is
''' first shown.
''' </summary>
Public Class frmAbout

    Public strCompanyName As String
    Public strSoftwareName As String

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblSoftwareName.Text = strSoftwareName
        Me.lblCompanyName.Text = strCompanyName
    End Sub

End Class
End Namespace
