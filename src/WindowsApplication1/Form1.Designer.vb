Namespace WindowsApplication1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonQuit = New System.Windows.Forms.Button()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelBought = New System.Windows.Forms.Label()
        Me.LabelSold = New System.Windows.Forms.Label()
        Me.LabelProfit = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBoxBought = New System.Windows.Forms.TextBox()
        Me.TextBoxSold = New System.Windows.Forms.TextBox()
        Me.TextBoxProfit = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxBought2 = New System.Windows.Forms.TextBox()
        Me.TextBoxProfitWanted = New System.Windows.Forms.TextBox()
        Me.TextBoxSellingPrice = New System.Windows.Forms.TextBox()
        Me.LabelBought2 = New System.Windows.Forms.Label()
        Me.LabelProfitWanted = New System.Windows.Forms.Label()
        Me.LabelSellingPrice = New System.Windows.Forms.Label()
        Me.ButtonCalculate2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Button1.Location = New System.Drawing.Point(338, 185)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonQuit
        '
        Me.ButtonQuit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuit.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ButtonQuit.Location = New System.Drawing.Point(175, 480)
        Me.ButtonQuit.Name = "ButtonQuit"
        Me.ButtonQuit.Size = New System.Drawing.Size(97, 40)
        Me.ButtonQuit.TabIndex = 1
        Me.ButtonQuit.Text = "Quit"
        Me.ButtonQuit.UseVisualStyleBackColor = True
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LabelTitle.Location = New System.Drawing.Point(88, 9)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(241, 23)
        Me.LabelTitle.TabIndex = 2
        Me.LabelTitle.Text = "Fifa Ultimate Team Calculator"
        '
        'LabelBought
        '
        Me.LabelBought.AutoSize = True
        Me.LabelBought.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBought.Location = New System.Drawing.Point(41, 185)
        Me.LabelBought.Name = "LabelBought"
        Me.LabelBought.Size = New System.Drawing.Size(67, 15)
        Me.LabelBought.TabIndex = 3
        Me.LabelBought.Text = "Bought For"
        '
        'LabelSold
        '
        Me.LabelSold.AutoSize = True
        Me.LabelSold.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSold.Location = New System.Drawing.Point(221, 185)
        Me.LabelSold.Name = "LabelSold"
        Me.LabelSold.Size = New System.Drawing.Size(51, 15)
        Me.LabelSold.TabIndex = 4
        Me.LabelSold.Text = "Sold For"
        '
        'LabelProfit
        '
        Me.LabelProfit.AutoSize = True
        Me.LabelProfit.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfit.Location = New System.Drawing.Point(145, 245)
        Me.LabelProfit.Name = "LabelProfit"
        Me.LabelProfit.Size = New System.Drawing.Size(38, 15)
        Me.LabelProfit.TabIndex = 5
        Me.LabelProfit.Text = "Profit"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.My.Resources.Resources.fifa12ultimateteam
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(19, 47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 91)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'TextBoxBought
        '
        Me.TextBoxBought.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBought.Location = New System.Drawing.Point(22, 203)
        Me.TextBoxBought.Name = "TextBoxBought"
        Me.TextBoxBought.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxBought.TabIndex = 7
        '
        'TextBoxSold
        '
        Me.TextBoxSold.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSold.Location = New System.Drawing.Point(188, 203)
        Me.TextBoxSold.Name = "TextBoxSold"
        Me.TextBoxSold.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxSold.TabIndex = 8
        '
        'TextBoxProfit
        '
        Me.TextBoxProfit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProfit.Location = New System.Drawing.Point(111, 263)
        Me.TextBoxProfit.Name = "TextBoxProfit"
        Me.TextBoxProfit.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxProfit.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Profit Calculator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Selling Price Calculator"
        '
        'TextBoxBought2
        '
        Me.TextBoxBought2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBought2.Location = New System.Drawing.Point(22, 374)
        Me.TextBoxBought2.Name = "TextBoxBought2"
        Me.TextBoxBought2.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxBought2.TabIndex = 12
        '
        'TextBoxProfitWanted
        '
        Me.TextBoxProfitWanted.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProfitWanted.Location = New System.Drawing.Point(188, 374)
        Me.TextBoxProfitWanted.Name = "TextBoxProfitWanted"
        Me.TextBoxProfitWanted.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxProfitWanted.TabIndex = 13
        '
        'TextBoxSellingPrice
        '
        Me.TextBoxSellingPrice.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSellingPrice.Location = New System.Drawing.Point(111, 431)
        Me.TextBoxSellingPrice.Name = "TextBoxSellingPrice"
        Me.TextBoxSellingPrice.Size = New System.Drawing.Size(116, 22)
        Me.TextBoxSellingPrice.TabIndex = 14
        '
        'LabelBought2
        '
        Me.LabelBought2.AutoSize = True
        Me.LabelBought2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBought2.Location = New System.Drawing.Point(41, 356)
        Me.LabelBought2.Name = "LabelBought2"
        Me.LabelBought2.Size = New System.Drawing.Size(67, 15)
        Me.LabelBought2.TabIndex = 15
        Me.LabelBought2.Text = "Bought For"
        '
        'LabelProfitWanted
        '
        Me.LabelProfitWanted.AutoSize = True
        Me.LabelProfitWanted.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfitWanted.Location = New System.Drawing.Point(206, 356)
        Me.LabelProfitWanted.Name = "LabelProfitWanted"
        Me.LabelProfitWanted.Size = New System.Drawing.Size(85, 15)
        Me.LabelProfitWanted.TabIndex = 16
        Me.LabelProfitWanted.Text = "Profit Wanted"
        '
        'LabelSellingPrice
        '
        Me.LabelSellingPrice.AutoSize = True
        Me.LabelSellingPrice.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSellingPrice.Location = New System.Drawing.Point(130, 413)
        Me.LabelSellingPrice.Name = "LabelSellingPrice"
        Me.LabelSellingPrice.Size = New System.Drawing.Size(72, 15)
        Me.LabelSellingPrice.TabIndex = 17
        Me.LabelSellingPrice.Text = "Selling Price"
        '
        'ButtonCalculate2
        '
        Me.ButtonCalculate2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalculate2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ButtonCalculate2.Location = New System.Drawing.Point(338, 413)
        Me.ButtonCalculate2.Name = "ButtonCalculate2"
        Me.ButtonCalculate2.Size = New System.Drawing.Size(97, 40)
        Me.ButtonCalculate2.TabIndex = 18
        Me.ButtonCalculate2.Text = "Calculate"
        Me.ButtonCalculate2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(447, 532)
        Me.Controls.Add(Me.ButtonCalculate2)
        Me.Controls.Add(Me.LabelSellingPrice)
        Me.Controls.Add(Me.LabelProfitWanted)
        Me.Controls.Add(Me.LabelBought2)
        Me.Controls.Add(Me.TextBoxSellingPrice)
        Me.Controls.Add(Me.TextBoxProfitWanted)
        Me.Controls.Add(Me.TextBoxBought2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxProfit)
        Me.Controls.Add(Me.TextBoxSold)
        Me.Controls.Add(Me.TextBoxBought)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelProfit)
        Me.Controls.Add(Me.LabelSold)
        Me.Controls.Add(Me.LabelBought)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.ButtonQuit)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Profit Calculator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonQuit As System.Windows.Forms.Button
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelBought As System.Windows.Forms.Label
    Friend WithEvents LabelSold As System.Windows.Forms.Label
    Friend WithEvents LabelProfit As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxBought As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSold As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxProfit As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBought2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxProfitWanted As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSellingPrice As System.Windows.Forms.TextBox
    Friend WithEvents LabelBought2 As System.Windows.Forms.Label
    Friend WithEvents LabelProfitWanted As System.Windows.Forms.Label
    Friend WithEvents LabelSellingPrice As System.Windows.Forms.Label
    Friend WithEvents ButtonCalculate2 As System.Windows.Forms.Button

End Class
End Namespace
