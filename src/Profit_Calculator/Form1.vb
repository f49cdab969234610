' Works out how many customers and leads a revenue goal needs, what the advertising costs, and the
' resulting profit and margin. At load it reads a resources.resx file beside the executable for
' the title, the company name and three optional ad banners, then moves the controls and resizes
' the window to fit whichever banners are on. The ad link strings and the company name read there
' are kept in fields for the click handlers and the About dialog. Calculate checks four text boxes
' in order, then derives each figure from the one before and formats it into the result labels.
Imports System.IO
Imports System.Resources

Namespace Profit_Calculator
Public Class Form1

    Dim blnZalnezoMachine As Boolean
    ''' <summary>
    ''' Filled from the resx file at load and opened by the matching picture box click handlers.
    ''' </summary>
    Dim strGLOBAL_BottomAdLink, strGLOBAL_LeftAdLink, strGLOBAL_RightAdLink As String
    ''' <summary>
    ''' Read from the resx file at load and handed to the About dialog.
    ''' </summary>
    Dim strCompanyName As String

    '########################################################################
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing goes through Form1_FormClosing, which saves settings and then calls KillApp.
        Me.Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A per-machine data folder shared by all users, created on first run if it is absent.
        strProgramDataFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Profit Calculator"

        If System.IO.Directory.Exists(strProgramDataFolder) = False Then
            System.IO.Directory.CreateDirectory(strProgramDataFolder)
        End If

        blnZalnezoMachine = System.IO.Directory.Exists("C:\Users\zalnezo\Documents\Visual Studio 2017\Projects\RALVINEX en JALVAZO")


        Dim strSOFTWARENAME As String
        Dim blnInsertBottomAd, blnInsertLeftAd, blnInsertRightAd As Boolean

        Dim myrsxResSet As ResXResourceSet

        ' The settings file is read from the program's folder, whatever the working directory.
        If File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources.resx")) Then

            myrsxResSet = New ResXResourceSet(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources.resx"))
            strSOFTWARENAME = myrsxResSet.GetString("txtName")
            strCompanyName = myrsxResSet.GetString("txtCompanyName")
            ' GetObject returns an Object that is converted to Boolean on assignment, so the resx
            ' entry must hold a value that converts to a Boolean.
            blnInsertBottomAd = myrsxResSet.GetObject("chkInsertBottomAd")
            strGLOBAL_BottomAdLink = myrsxResSet.GetString("txtAdLink728x90")
            blnInsertLeftAd = myrsxResSet.GetObject("chkInsertLeftAd")
            blnInsertRightAd = myrsxResSet.GetObject("chkInsertRightAd")
            strGLOBAL_LeftAdLink = myrsxResSet.GetString("txtAdLink160x600_LEFT")
            strGLOBAL_RightAdLink = myrsxResSet.GetString("txtAdLink160x600_RIGHT")
            ' The title also serves as the software name passed to the About dialog and as the
            ' caption of the calculation message boxes.
            Me.Text = strSOFTWARENAME

        Else

            MsgBox("Required RESX file is missing. The software will close.", MsgBoxStyle.OkOnly, "Error")
            KillApp()

        End If


        If blnInsertBottomAd = True Then
            picBottomAd.Visible = True
            ' The second argument makes the image name lookup case-insensitive.
            picBottomAd.Image = myrsxResSet.GetObject("bottom_png", True)
        Else
            picBottomAd.Visible = False
        End If

        If blnInsertLeftAd = True Then
            picLeftAd.Visible = True
            picLeftAd.Image = myrsxResSet.GetObject("left_png", True)
        Else
            picLeftAd.Visible = False
        End If

        If blnInsertRightAd = True Then
            picRightAd.Visible = True
            picRightAd.Image = myrsxResSet.GetObject("right_png", True)
        Else
            picRightAd.Visible = False
        End If


        ' Each branch positions the panel and ads and sizes the window for one on/off combination
        ' of the three banners; with all three on, no branch matches and the designer layout
        ' stands.
        If blnInsertLeftAd = False And blnInsertRightAd = False And blnInsertBottomAd = False Then

            pnlMain.Top = 30
            pnlMain.Left = 0
            Me.Width = pnlMain.Width
            Me.Height = pnlMain.Height + 75

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = False And blnInsertBottomAd = True Then

            pnlMain.Left = 0
            picBottomAd.Left = 10
            Me.Width = picBottomAd.Width + 35

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = False And blnInsertBottomAd = True Then

            Me.Width = picRightAd.Left + 15

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = False And blnInsertBottomAd = False Then

            pnlMain.Top = 50
            Me.Width = picRightAd.Left
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = True And blnInsertBottomAd = False Then

            pnlMain.Top = 50
            pnlMain.Left = 0
            ' Places the right ad 15 px to the right of the panel, which has just been moved to
            ' the left edge.
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 15
            ' Panel width, a 15 px gap, the ad, then 25 px of margin; for example, a 500 px panel
            ' and a 160 px ad give 700 px.
            Me.Width = pnlMain.Width + 15 + picRightAd.Width + 15 + 10
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = True And blnInsertBottomAd = True Then

            pnlMain.Left = 10
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 10
            picBottomAd.Left = 10
            Me.Width = picBottomAd.Width + 15 + picRightAd.Width + 15 + 15

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = True And blnInsertBottomAd = False Then

            pnlMain.Top = 50

        Else

        End If

        ' These placeholders stay until the first successful calculation.
        Me.lblNumberOfCustomers.Text = "-"
        Me.lblNumberOfLeads.Text = "-"
        Me.lblAdvertisingCost.Text = "-"
        Me.lblNetProfit.Text = "-"
        Me.lblProfitMargin.Text = "-"


        RestoreSettings()

    End Sub

    '#####################################################################################################################################
    Private Sub SaveSettings()
        Exit Sub

    End Sub

    '#####################################################################################################################################
    Private Sub RestoreSettings()


    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        ' Inputs are checked in this order; the first non-numeric box gets focus, and the method
        ' returns before any result label changes.
        If IsNumeric(Me.txtRevenueGoal.Text) = False Then
            MsgBox("Please enter a valid number for Revenue Goal", MsgBoxStyle.OkOnly, Me.Text)
            Me.txtRevenueGoal.Focus()
            Exit Sub
        End If

        If IsNumeric(Me.txtAvgSalesPrice.Text) = False Then
            MsgBox("Please enter a valid number for Average Sales Price", MsgBoxStyle.OkOnly, Me.Text)
            Me.txtAvgSalesPrice.Focus()
            Exit Sub
        End If

        If IsNumeric(Me.txtConversionRate.Text) = False Then
            MsgBox("Please enter a valid number for Conversion Rate", MsgBoxStyle.OkOnly, Me.Text)
            Me.txtConversionRate.Focus()
            Exit Sub
        End If

        If IsNumeric(Me.txtCostPerLead.Text) = False Then
            MsgBox("Please enter a valid number for Cost Per Lead", MsgBoxStyle.OkOnly, Me.Text)
            Me.txtCostPerLead.Focus()
            Exit Sub
        End If

        SaveSettings()

        Try

            Dim intNumberOfCustomers, intNumberOfLeads As Integer
            Dim decAdvertisingCost, decNetProfit As Decimal
            Dim intProfitMargin As Integer
            ' CInt rounds to the nearest integer, with halves going to even; for example, a
            ' revenue goal of 100000 over a price of 250 gives 400 customers.
            intNumberOfCustomers = CInt(CDec(Me.txtRevenueGoal.Text) / CDbl(Me.txtAvgSalesPrice.Text))
            ' The conversion rate is a percentage, so 400 customers at a rate of 2 gives 400 / 2 *
            ' 100 = 20000 leads.
            intNumberOfLeads = CInt(intNumberOfCustomers / CDbl(Me.txtConversionRate.Text) * 100)
            ' For example, 20000 leads at 1.5 per lead costs 30000, which is rounded to cents
            ' before the conversion to Decimal.
            decAdvertisingCost = CDec(Math.Round(intNumberOfLeads * CDbl(Me.txtCostPerLead.Text), 2))
            ' With the numbers above, 100000 - 30000 = 70000.
            decNetProfit = CDec(Me.txtRevenueGoal.Text) - decAdvertisingCost
            ' For example, 70000 / 100000 * 100 = 70; the value is first rounded to two places,
            ' then Convert.ToInt32 rounds it to a whole percent.
            intProfitMargin = Convert.ToInt32(Math.Round(((decNetProfit / CDec(Me.txtRevenueGoal.Text)) * 100), 2))
            Me.lblNumberOfLeads.Text = String.Format("{0:n0}", intNumberOfLeads)
            Me.lblNumberOfCustomers.Text = String.Format("{0:n0}", intNumberOfCustomers)
            Me.lblAdvertisingCost.Text = "$" + String.Format("{0:n}", decAdvertisingCost)
            Me.lblNetProfit.Text = "$" + String.Format("{0:n}", decNetProfit)
            Me.lblProfitMargin.Text = String.Format("{0:n0}", intProfitMargin) + "%"
            ' Drops a whole-number ".00", so "$30,000.00" shows as "$30,000"; it only matches when
            ' the current culture's decimal separator is a period.
            Me.lblAdvertisingCost.Text = Replace(Me.lblAdvertisingCost.Text, ".00", "")
            Me.lblNetProfit.Text = Replace(Me.lblNetProfit.Text, ".00", "")

        Catch ex As Exception

            ' A zero price or conversion rate makes a non-finite Double that overflows CInt, and a
            ' zero revenue goal divides a Decimal by zero; both end up here before any label is
            ' written.
            MsgBox("An error has occured, please enter valid numbers.", MsgBoxStyle.Critical, Me.Text)

        End Try

    End Sub


    '#####################################################################################################################################
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        SaveSettings()
        KillApp()

    End Sub

    Private Sub PicLeftAd_Click(sender As Object, e As EventArgs) Handles picLeftAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_LeftAdLink)
    End Sub

    Private Sub PicBottomAd_Click(sender As Object, e As EventArgs) Handles picBottomAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_BottomAdLink)
    End Sub

    Private Sub PicRightAd_Click(sender As Object, e As EventArgs) Handles picRightAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_RightAdLink)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        Dim myfrm As New frmAbout

        ' The company name comes from the resx file; the software name is the window title set at
        ' load.
        myfrm.strCompanyName = Me.strCompanyName
        myfrm.strSoftwareName = Me.Text
        myfrm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies an embedded manifest resource to a file, creating the destination or truncating it if
    ''' it exists. For an unknown resource name, GetManifestResourceStream returns Nothing, and
    ''' CopyTo then throws a NullReferenceException.
    ''' </summary>
    Public Sub ExtractFileFromResource(resourceName As String, strDestinationFilename As String)

        Using resourceStream As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            Using fileStream As FileStream = New FileStream(strDestinationFilename, FileMode.Create, FileAccess.Write)
                resourceStream.CopyTo(fileStream)
            End Using
        End Using

    End Sub

End Class
End Namespace
