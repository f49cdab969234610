' The forms share one X display: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestForms

    Public ReadOnly strAdLinkNames As String() = {"txtAdLink728x90", "txtAdLink160x600_LEFT", "txtAdLink160x600_RIGHT"}

    ' Writes the settings file next to the program and shows Profit_Calculator.Form1 from a new working
    ' folder. Each ad link names a file of the link's own name in that folder.
    Public Function ShowProfitCalculator(blnBottomAd As Boolean, blnLeftAd As Boolean, blnRightAd As Boolean) As Profit_Calculator.Form1
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Using myrsxWriter As New ResXResourceWriter(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources.resx"))
            myrsxWriter.AddResource("txtName", "Test Calculator")
            myrsxWriter.AddResource("txtCompanyName", "Test Company")
            myrsxWriter.AddResource("chkInsertBottomAd", blnBottomAd)
            myrsxWriter.AddResource("chkInsertLeftAd", blnLeftAd)
            myrsxWriter.AddResource("chkInsertRightAd", blnRightAd)
            For Each strLink As String In strAdLinkNames
                myrsxWriter.AddResource(strLink, IO.Path.GetFullPath(strLink))
            Next
            For Each strImage As String In {"bottom_png", "left_png", "right_png"}
                myrsxWriter.AddResource(strImage, New Drawing.Bitmap(4, 4))
            Next
        End Using
        Dim myfrm As New Profit_Calculator.Form1
        myfrm.Show()
        Return myfrm
    End Function

    ' Runs the click, closes the modal form that it opens and returns the text that form showed.
    Public Function TextOfDialogAfter(clickAction As Action) As String
        Dim strShown As String = Nothing
        Dim tmrClose As New Timer With {.Interval = 100}
        AddHandler tmrClose.Tick,
            Sub()
                Dim frmDialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(frm) frm.Modal)
                If frmDialog Is Nothing Then Exit Sub
                Dim fldMessage As FieldInfo = frmDialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                If strShown Is Nothing Then
                    strShown = If(fldMessage Is Nothing, String.Join(" ", frmDialog.Controls.Cast(Of Control)().Select(Function(ctl) ctl.Text)), CStr(fldMessage.GetValue(frmDialog)))
                End If
                frmDialog.Close()
            End Sub
        tmrClose.Start()
        clickAction()
        tmrClose.Dispose()
        Return strShown
    End Function

End Module
