Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_barcode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_barcode))
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Butprint = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Butpreview = New System.Windows.Forms.Button
        Me.Textreding = New System.Windows.Forms.TextBox
        Me.Butred = New System.Windows.Forms.Button
        Me.butPageSetup = New System.Windows.Forms.Button
        Me.nud_WidthBarcode = New System.Windows.Forms.NumericUpDown
        Me.nud_HeightBarcode = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.nud_Count = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.nud_MarginTop = New System.Windows.Forms.NumericUpDown
        Me.nud_MarginLeft = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PicBarCode = New System.Windows.Forms.PictureBox
        Me.Texbarc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.nud_WidthBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_HeightBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MarginTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MarginLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBarCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Butprint)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Butpreview)
        Me.GroupBox1.Controls.Add(Me.Textreding)
        Me.GroupBox1.Controls.Add(Me.Butred)
        Me.GroupBox1.Controls.Add(Me.butPageSetup)
        Me.GroupBox1.Controls.Add(Me.nud_WidthBarcode)
        Me.GroupBox1.Controls.Add(Me.nud_HeightBarcode)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.nud_Count)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.nud_MarginTop)
        Me.GroupBox1.Controls.Add(Me.nud_MarginLeft)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PicBarCode)
        Me.GroupBox1.Controls.Add(Me.Texbarc)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Myriad Droid", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 274)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        '
        'Butprint
        '
        Me.Butprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Butprint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Butprint.Location = New System.Drawing.Point(48, 137)
        Me.Butprint.Name = "Butprint"
        Me.Butprint.Size = New System.Drawing.Size(76, 27)
        Me.Butprint.TabIndex = 108
        Me.Butprint.Text = "طباعة"
        Me.Butprint.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(484, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "اسم المنتج"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Butpreview
        '
        Me.Butpreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Butpreview.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Butpreview.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Butpreview.Location = New System.Drawing.Point(48, 104)
        Me.Butpreview.Name = "Butpreview"
        Me.Butpreview.Size = New System.Drawing.Size(78, 27)
        Me.Butpreview.TabIndex = 107
        Me.Butpreview.Text = "معاينة"
        Me.Butpreview.UseVisualStyleBackColor = True
        '
        'Textreding
        '
        Me.Textreding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textreding.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Textreding.Location = New System.Drawing.Point(185, 43)
        Me.Textreding.Name = "Textreding"
        Me.Textreding.Size = New System.Drawing.Size(294, 22)
        Me.Textreding.TabIndex = 105
        Me.Textreding.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Butred
        '
        Me.Butred.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Butred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Butred.Location = New System.Drawing.Point(151, 42)
        Me.Butred.Name = "Butred"
        Me.Butred.Size = New System.Drawing.Size(32, 23)
        Me.Butred.TabIndex = 104
        Me.Butred.Text = "+"
        Me.Butred.UseVisualStyleBackColor = True
        '
        'butPageSetup
        '
        Me.butPageSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butPageSetup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.butPageSetup.Location = New System.Drawing.Point(48, 170)
        Me.butPageSetup.Name = "butPageSetup"
        Me.butPageSetup.Size = New System.Drawing.Size(76, 27)
        Me.butPageSetup.TabIndex = 103
        Me.butPageSetup.Text = "الاعدادات"
        Me.butPageSetup.UseVisualStyleBackColor = True
        '
        'nud_WidthBarcode
        '
        Me.nud_WidthBarcode.DecimalPlaces = 2
        Me.nud_WidthBarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nud_WidthBarcode.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_WidthBarcode.Location = New System.Drawing.Point(327, 238)
        Me.nud_WidthBarcode.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_WidthBarcode.Name = "nud_WidthBarcode"
        Me.nud_WidthBarcode.Size = New System.Drawing.Size(69, 22)
        Me.nud_WidthBarcode.TabIndex = 101
        Me.nud_WidthBarcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud_WidthBarcode.Value = New Decimal(New Integer() {185, 0, 0, 0})
        '
        'nud_HeightBarcode
        '
        Me.nud_HeightBarcode.DecimalPlaces = 2
        Me.nud_HeightBarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nud_HeightBarcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.nud_HeightBarcode.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_HeightBarcode.Location = New System.Drawing.Point(327, 210)
        Me.nud_HeightBarcode.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_HeightBarcode.Name = "nud_HeightBarcode"
        Me.nud_HeightBarcode.Size = New System.Drawing.Size(69, 22)
        Me.nud_HeightBarcode.TabIndex = 102
        Me.nud_HeightBarcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud_HeightBarcode.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(402, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 16)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = ": الطول"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(402, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 16)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = ": العرض"
        '
        'nud_Count
        '
        Me.nud_Count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nud_Count.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nud_Count.Location = New System.Drawing.Point(191, 210)
        Me.nud_Count.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nud_Count.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Count.Name = "nud_Count"
        Me.nud_Count.Size = New System.Drawing.Size(67, 22)
        Me.nud_Count.TabIndex = 96
        Me.nud_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud_Count.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(264, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 16)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = ": العدد"
        '
        'nud_MarginTop
        '
        Me.nud_MarginTop.DecimalPlaces = 2
        Me.nud_MarginTop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nud_MarginTop.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_MarginTop.Location = New System.Drawing.Point(191, 166)
        Me.nud_MarginTop.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nud_MarginTop.Name = "nud_MarginTop"
        Me.nud_MarginTop.Size = New System.Drawing.Size(67, 22)
        Me.nud_MarginTop.TabIndex = 90
        Me.nud_MarginTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud_MarginTop.Value = New Decimal(New Integer() {29, 0, 0, 0})
        '
        'nud_MarginLeft
        '
        Me.nud_MarginLeft.DecimalPlaces = 1
        Me.nud_MarginLeft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nud_MarginLeft.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_MarginLeft.Location = New System.Drawing.Point(345, 167)
        Me.nud_MarginLeft.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nud_MarginLeft.Name = "nud_MarginLeft"
        Me.nud_MarginLeft.Size = New System.Drawing.Size(51, 22)
        Me.nud_MarginLeft.TabIndex = 92
        Me.nud_MarginLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud_MarginLeft.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(400, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = ": الهامش الايسر"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(263, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 16)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = ": الهامش الاعلى"
        '
        'PicBarCode
        '
        Me.PicBarCode.BackColor = System.Drawing.Color.White
        Me.PicBarCode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicBarCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBarCode.Location = New System.Drawing.Point(185, 68)
        Me.PicBarCode.Name = "PicBarCode"
        Me.PicBarCode.Size = New System.Drawing.Size(294, 93)
        Me.PicBarCode.TabIndex = 28
        Me.PicBarCode.TabStop = False
        '
        'Texbarc
        '
        Me.Texbarc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Texbarc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Texbarc.Location = New System.Drawing.Point(185, 18)
        Me.Texbarc.Name = "Texbarc"
        Me.Texbarc.Size = New System.Drawing.Size(294, 22)
        Me.Texbarc.TabIndex = 27
        Me.Texbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(485, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "رقم الباركود"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(36, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 27)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "معاينة"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form_barcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(597, 293)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_barcode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الباركود"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nud_WidthBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_HeightBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Count, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MarginTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MarginLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Textreding As System.Windows.Forms.TextBox
    Friend WithEvents Butred As System.Windows.Forms.Button
    Friend WithEvents butPageSetup As System.Windows.Forms.Button
    Friend WithEvents nud_WidthBarcode As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_HeightBarcode As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nud_Count As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents nud_MarginTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MarginLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PicBarCode As System.Windows.Forms.PictureBox
    Friend WithEvents Texbarc As System.Windows.Forms.TextBox
    Friend WithEvents Butprint As System.Windows.Forms.Button
    Friend WithEvents Butpreview As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Dim PrintDoc As New PrintDocument
    Dim pd_PrintDialog As New PrintDialog
End Class
