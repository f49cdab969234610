''' <summary>
''' Drives Profit_Calculator.Form1 on screen against settings written to resources.resx beside the
''' program, covering the shipped start state, the layout for each combination of the three ads, ad
''' clicks, the calculation and its error dialogs, the About dialog and resource extraction. Most
''' tests build the form through ShowProfitCalculator, which rewrites that file and the working
''' folder, so the shipped-settings test copies the shipped file back before building its form.
''' EnterFigures fills the four inputs and ResultTexts reads the five result labels, which keep "-"
''' until a calculation succeeds.
''' </summary>
Public Class ProfitCalculatorTests

    Private Shared Function ResultTexts(myfrm As Profit_Calculator.Form1) As String()
        Return {myfrm.lblNumberOfLeads.Text, myfrm.lblNumberOfCustomers.Text, myfrm.lblAdvertisingCost.Text, myfrm.lblNetProfit.Text, myfrm.lblProfitMargin.Text}
    End Function

    ''' <summary>
    ''' The fourth argument lands in txtCostPerLead, the figure the worked example multiplies by the
    ''' number of leads.
    ''' </summary>
    Private Shared Sub EnterFigures(myfrm As Profit_Calculator.Form1, strRevenueGoal As String, strAvgSalesPrice As String, strConversionRate As String, strCostPerClick As String)
        myfrm.txtRevenueGoal.Text = strRevenueGoal
        myfrm.txtAvgSalesPrice.Text = strAvgSalesPrice
        myfrm.txtConversionRate.Text = strConversionRate
        myfrm.txtCostPerLead.Text = strCostPerClick
    End Sub

    <Fact>
    Public Sub StartsFromTheShippedSettingsFile()
        ' Other tests write their own settings file over the shipped one.
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "shipped.resx"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources.resx"), True)
        ' The copy above must finish before the form is created, since the form takes its ad
        ' settings from that file.
        Using myfrm As New Profit_Calculator.Form1
            myfrm.Show()
            Assert.Equal("Profit Calculator", myfrm.Text)
            Assert.Equal({"-", "-", "-", "-", "-"}, ResultTexts(myfrm))
            Assert.Equal({True, True, True}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.NotNull(myfrm.picBottomAd.Image)
        End Using
    End Sub

    <Fact>
    Public Sub EachAdCombinationGetsItsLayout()
        ' All three ads fall to the empty Else: the designer layout, as scaled to this machine's fonts,
        ' that the other branches change.
        Dim ptPanel As Drawing.Point
        Dim szForm As Drawing.Size
        Dim intPanelWidth, intRightAdLeft, intAdWidth, intBottomAdWidth As Integer
        ' Every later expectation is written relative to these measurements rather than fixed
        ' pixels, so it holds whatever scaling the designer layout gets on this machine.
        Using myfrm = ShowProfitCalculator(True, True, True)
            ptPanel = myfrm.pnlMain.Location
            szForm = myfrm.Size
            intPanelWidth = myfrm.pnlMain.Width
            intRightAdLeft = myfrm.picRightAd.Left
            intAdWidth = myfrm.picRightAd.Width
            intBottomAdWidth = myfrm.picBottomAd.Width
        End Using

        Using myfrm = ShowProfitCalculator(False, False, False)
            Assert.Equal({False, False, False}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            ' With no ads the form shrinks to the panel: a panel of, say, 300 by 200 gives a 300
            ' by 275 form.
            Assert.Equal(New Drawing.Point(0, 30), myfrm.pnlMain.Location)
            Assert.Equal(New Drawing.Size(intPanelWidth, myfrm.pnlMain.Height + 75), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(True, False, False)
            Assert.Equal({True, False, False}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(New Drawing.Point(0, ptPanel.Y), myfrm.pnlMain.Location)
            Assert.Equal(10, myfrm.picBottomAd.Left)
            Assert.Equal(New Drawing.Size(intBottomAdWidth + 35, szForm.Height), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(True, True, False)
            Assert.Equal({True, True, False}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(ptPanel, myfrm.pnlMain.Location)
            Assert.Equal(New Drawing.Size(intRightAdLeft + 15, szForm.Height), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(False, True, False)
            Assert.Equal({False, True, False}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(New Drawing.Point(ptPanel.X, 50), myfrm.pnlMain.Location)
            ' The form ends where the right ad began in the baseline, and its height follows the
            ' left ad's bottom.
            Assert.Equal(New Drawing.Size(intRightAdLeft, myfrm.picLeftAd.Bottom + 50), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(False, False, True)
            Assert.Equal({False, False, True}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(New Drawing.Point(0, 50), myfrm.pnlMain.Location)
            Assert.Equal(intPanelWidth + 15, myfrm.picRightAd.Left)
            ' For example, a 300-wide panel with 160-wide ads puts the right ad at 315 and makes
            ' the form 315 + 160 + 25 = 500 wide; the height follows the hidden left ad's bottom.
            Assert.Equal(New Drawing.Size(intPanelWidth + 15 + intAdWidth + 25, myfrm.picLeftAd.Bottom + 50), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(True, False, True)
            Assert.Equal({True, False, True}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(New Drawing.Point(10, ptPanel.Y), myfrm.pnlMain.Location)
            Assert.Equal({10 + intPanelWidth + 10, 10}, {myfrm.picRightAd.Left, myfrm.picBottomAd.Left})
            Assert.Equal(New Drawing.Size(intBottomAdWidth + 15 + intAdWidth + 30, szForm.Height), myfrm.Size)
        End Using
        Using myfrm = ShowProfitCalculator(False, True, True)
            Assert.Equal({False, True, True}, {myfrm.picBottomAd.Visible, myfrm.picLeftAd.Visible, myfrm.picRightAd.Visible})
            Assert.Equal(New Drawing.Point(ptPanel.X, 50), myfrm.pnlMain.Location)
            Assert.Equal(szForm, myfrm.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAnAdStartsItsOwnLink()
        Using myfrm = ShowProfitCalculator(True, True, True)
            ' The order matches strAdLinkNames, so picAds(i) pairs with the link setting at index
            ' i, which names a file of that name in the working folder.
            Dim picAds As PictureBox() = {myfrm.picBottomAd, myfrm.picLeftAd, myfrm.picRightAd}
            For i As Integer = 0 To 2
                Dim strLink As String = strAdLinkNames(i)
                ' Each link file becomes a shell script that touches its own marker file, so the
                ' test can tell that this particular link was started.
                IO.File.WriteAllText(strLink, "#!/bin/sh" & vbLf & "touch " & strLink & ".opened" & vbLf)
                Process.Start("chmod", "+x " & strLink).WaitForExit()
                ' PictureBox has no public PerformClick, so the protected OnClick is invoked
                ' through reflection to raise its Click event.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(picAds(i), {EventArgs.Empty})
                ' The script runs in a separate process, so the marker is polled for up to ten
                ' seconds instead of checked once.
                Dim dtmGiveUp As Date = Now.AddSeconds(10)
                Do Until IO.File.Exists(strLink & ".opened") OrElse Now > dtmGiveUp
                    Threading.Thread.Sleep(50)
                Loop
                Assert.True(IO.File.Exists(strLink & ".opened"), strLink & " was not started")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalculateFillsTheWorkedExample()
        Using myfrm = ShowProfitCalculator(False, False, False)
            EnterFigures(myfrm, "10000", "50", "2", "0.5")
            myfrm.btnCalculate.PerformClick()
            ' Worked example: 10,000 ÷ 50 = 200 customers; at 2% conversion that needs 200 ÷ 0.02
            ' = 10,000 leads; at 0.5 each they cost $5,000, leaving $5,000 net, a 50% margin on
            ' the 10,000 goal.
            Assert.Equal({"10,000", "200", "$5,000", "$5,000", "50%"}, ResultTexts(myfrm))
        End Using
    End Sub

    <Fact>
    Public Sub CalculateNamesTheFirstFieldOnScreenThatIsNotANumber()
        Using myfrm = ShowProfitCalculator(False, False, False)
            ' Both the conversion rate and the cost are invalid, yet the message names only
            ' Conversion Rate, the earlier of the two, and focus moves there.
            EnterFigures(myfrm, "10000", "50", "two", "")
            Assert.Equal("Please enter a valid number for Conversion Rate", TextOfDialogAfter(AddressOf myfrm.btnCalculate.PerformClick))
            Assert.Same(myfrm.txtConversionRate, myfrm.ActiveControl)
            Assert.Equal({"-", "-", "-", "-", "-"}, ResultTexts(myfrm))
        End Using
    End Sub

    <Fact>
    Public Sub CalculateReportsAZeroSalesPrice()
        Using myfrm = ShowProfitCalculator(False, False, False)
            ' Zero is a valid number, so no field is named; the failure shows the general error
            ' message instead.
            EnterFigures(myfrm, "10000", "0", "2", "0.5")
            Assert.Equal("An error has occured, please enter valid numbers.", TextOfDialogAfter(AddressOf myfrm.btnCalculate.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheNamesFromTheSettings()
        Using myfrm = ShowProfitCalculator(False, False, False)
            ' Contains is used because the dialog text can be the joined texts of all its
            ' controls; the two names are the ones ShowProfitCalculator writes.
            Dim strShown As String = TextOfDialogAfter(AddressOf myfrm.AboutToolStripMenuItem.PerformClick)
            Assert.Contains("Test Calculator", strShown)
            Assert.Contains("Test Company", strShown)
        End Using
    End Sub

    <Fact>
    Public Sub ExtractFileFromResourceWritesTheEmbeddedBytes()
        Dim strFile As String = IO.Path.GetTempFileName()
        Using myfrm As New Profit_Calculator.Form1
            ' Extraction needs only a constructed form, not a shown one, and the name given is the
            ' form's own embedded resources.
            myfrm.ExtractFileFromResource("Profit_Calculator.Form1.resources", strFile)
        End Using
        Using resourceStream As IO.Stream = GetType(Profit_Calculator.Form1).Assembly.GetManifestResourceStream("Profit_Calculator.Form1.resources"), memStream As New IO.MemoryStream
            resourceStream.CopyTo(memStream)
            Assert.Equal(memStream.ToArray(), IO.File.ReadAllBytes(strFile))
        End Using
    End Sub

End Class
