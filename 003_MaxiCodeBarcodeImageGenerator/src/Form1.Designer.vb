Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnGenerateImageFile As System.Windows.Forms.Button
    Friend WithEvents btnCopy2Clip As System.Windows.Forms.Button
    Friend WithEvents btnPrintImage As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabBarcodeProps As System.Windows.Forms.TabPage
    Friend WithEvents tabImageProps As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblBackgroundColor As System.Windows.Forms.Label
    Friend WithEvents btnSetBackgroundColor As System.Windows.Forms.Button
    Friend WithEvents lblBarColor As System.Windows.Forms.Label
    Friend WithEvents btnSetBarColor As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtImageDPI As System.Windows.Forms.TextBox
    Friend WithEvents optBitmap As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboRotation As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents optIndMF As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tabCaptionProps As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBottomCaptionColor As System.Windows.Forms.Label
    Friend WithEvents lblUpperCaptionColor As System.Windows.Forms.Label
    Friend WithEvents txtUpperCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtBottomCaption As System.Windows.Forms.TextBox
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
    Friend WithEvents txtBottomSpace As System.Windows.Forms.TextBox
    Friend WithEvents txtUpperSpace As System.Windows.Forms.TextBox
    Friend WithEvents cmdLowerColor As System.Windows.Forms.Button
    Friend WithEvents cmdSetUpperColor As System.Windows.Forms.Button
    Friend WithEvents cboBottomAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents cboUpperAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents lblCaptionFont As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents gboEncodingProperties As System.Windows.Forms.GroupBox
    Friend WithEvents cboEncodingMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtZipCode As System.Windows.Forms.TextBox
    Friend WithEvents lblEncodingMode As System.Windows.Forms.Label
    Friend WithEvents txtServiceClass As System.Windows.Forms.TextBox
    Friend WithEvents lblServiceClass As System.Windows.Forms.Label
    Friend WithEvents txtCountryCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCountryCode As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents txtDataToEncode As System.Windows.Forms.TextBox
    Friend WithEvents lblDataToEncode As System.Windows.Forms.Label
    Friend WithEvents DemoText As System.Windows.Forms.TextBox
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents DemoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveImage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintImage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveXMLFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCreateMultipleBarcodes As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents ApplyTilde As System.Windows.Forms.CheckBox
    Friend WithEvents mnuSetToMetric As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetToInches As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.MenuItem
    Friend WithEvents PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Barcode As IDAutomation.Windows.Forms.Maxicode.Maxicode
    Friend WithEvents mnuLoadXMLValues As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpFile As System.Windows.Forms.MenuItem
    Friend WithEvents cmdSetBottomCaptionFont As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLowerCaptionSpace As System.Windows.Forms.Label
    Friend WithEvents lblUpperCaptionSpace As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnGenerateImageFile = New System.Windows.Forms.Button
        Me.btnCopy2Clip = New System.Windows.Forms.Button
        Me.btnPrintImage = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabBarcodeProps = New System.Windows.Forms.TabPage
        Me.txtDataToEncode = New System.Windows.Forms.TextBox
        Me.lblDataToEncode = New System.Windows.Forms.Label
        Me.gboEncodingProperties = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ApplyTilde = New System.Windows.Forms.CheckBox
        Me.cboEncodingMode = New System.Windows.Forms.ComboBox
        Me.txtZipCode = New System.Windows.Forms.TextBox
        Me.lblEncodingMode = New System.Windows.Forms.Label
        Me.txtServiceClass = New System.Windows.Forms.TextBox
        Me.lblServiceClass = New System.Windows.Forms.Label
        Me.txtCountryCode = New System.Windows.Forms.TextBox
        Me.lblCountryCode = New System.Windows.Forms.Label
        Me.lblMode = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.tabImageProps = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblBackgroundColor = New System.Windows.Forms.Label
        Me.btnSetBackgroundColor = New System.Windows.Forms.Button
        Me.lblBarColor = New System.Windows.Forms.Label
        Me.btnSetBarColor = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtImageDPI = New System.Windows.Forms.TextBox
        Me.optBitmap = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboRotation = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.optIndMF = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.tabCaptionProps = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdSetBottomCaptionFont = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBottomCaptionColor = New System.Windows.Forms.Label
        Me.lblUpperCaptionColor = New System.Windows.Forms.Label
        Me.txtUpperCaption = New System.Windows.Forms.TextBox
        Me.txtBottomCaption = New System.Windows.Forms.TextBox
        Me.cmdCaptionFont = New System.Windows.Forms.Button
        Me.txtBottomSpace = New System.Windows.Forms.TextBox
        Me.txtUpperSpace = New System.Windows.Forms.TextBox
        Me.cmdLowerColor = New System.Windows.Forms.Button
        Me.cmdSetUpperColor = New System.Windows.Forms.Button
        Me.cboBottomAlignment = New System.Windows.Forms.ComboBox
        Me.cboUpperAlignment = New System.Windows.Forms.ComboBox
        Me.lblCaptionFont = New System.Windows.Forms.Label
        Me.lblLowerCaptionSpace = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblUpperCaptionSpace = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.DemoText = New System.Windows.Forms.TextBox
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.DemoLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicBox = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuSaveImage = New System.Windows.Forms.MenuItem
        Me.mnuPrintImage = New System.Windows.Forms.MenuItem
        Me.mnuSaveXMLFile = New System.Windows.Forms.MenuItem
        Me.mnuLoadXMLValues = New System.Windows.Forms.MenuItem
        Me.mnuCreateMultipleBarcodes = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuSetToInches = New System.Windows.Forms.MenuItem
        Me.mnuSetToMetric = New System.Windows.Forms.MenuItem
        Me.mnuCopy = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuHelpFile = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.Barcode = New IDAutomation.Windows.Forms.Maxicode.Maxicode
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabBarcodeProps.SuspendLayout()
        Me.gboEncodingProperties.SuspendLayout()
        Me.tabImageProps.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tabCaptionProps.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(60, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(464, 64)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'btnGenerateImageFile
        '
        Me.btnGenerateImageFile.Location = New System.Drawing.Point(8, 336)
        Me.btnGenerateImageFile.Name = "btnGenerateImageFile"
        Me.btnGenerateImageFile.Size = New System.Drawing.Size(136, 23)
        Me.btnGenerateImageFile.TabIndex = 1
        Me.btnGenerateImageFile.Text = "Generate Image File"
        '
        'btnCopy2Clip
        '
        Me.btnCopy2Clip.Location = New System.Drawing.Point(152, 336)
        Me.btnCopy2Clip.Name = "btnCopy2Clip"
        Me.btnCopy2Clip.Size = New System.Drawing.Size(136, 23)
        Me.btnCopy2Clip.TabIndex = 2
        Me.btnCopy2Clip.Text = "Copy to Clipboard"
        '
        'btnPrintImage
        '
        Me.btnPrintImage.Location = New System.Drawing.Point(296, 336)
        Me.btnPrintImage.Name = "btnPrintImage"
        Me.btnPrintImage.Size = New System.Drawing.Size(136, 23)
        Me.btnPrintImage.TabIndex = 3
        Me.btnPrintImage.Text = "Print Image"
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(440, 336)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(136, 23)
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "Help"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabBarcodeProps)
        Me.TabControl1.Controls.Add(Me.tabImageProps)
        Me.TabControl1.Controls.Add(Me.tabCaptionProps)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(568, 256)
        Me.TabControl1.TabIndex = 0
        '
        'tabBarcodeProps
        '
        Me.tabBarcodeProps.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.tabBarcodeProps.Controls.Add(Me.txtDataToEncode)
        Me.tabBarcodeProps.Controls.Add(Me.lblDataToEncode)
        Me.tabBarcodeProps.Controls.Add(Me.gboEncodingProperties)
        Me.tabBarcodeProps.Location = New System.Drawing.Point(4, 24)
        Me.tabBarcodeProps.Name = "tabBarcodeProps"
        Me.tabBarcodeProps.Size = New System.Drawing.Size(560, 228)
        Me.tabBarcodeProps.TabIndex = 0
        Me.tabBarcodeProps.Text = "Barcode Properties"
        '
        'txtDataToEncode
        '
        Me.txtDataToEncode.Location = New System.Drawing.Point(8, 24)
        Me.txtDataToEncode.Multiline = True
        Me.txtDataToEncode.Name = "txtDataToEncode"
        Me.txtDataToEncode.Size = New System.Drawing.Size(304, 200)
        Me.txtDataToEncode.TabIndex = 0
        Me.txtDataToEncode.Text = ""
        '
        'lblDataToEncode
        '
        Me.lblDataToEncode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataToEncode.Location = New System.Drawing.Point(8, 8)
        Me.lblDataToEncode.Name = "lblDataToEncode"
        Me.lblDataToEncode.Size = New System.Drawing.Size(168, 16)
        Me.lblDataToEncode.TabIndex = 5
        Me.lblDataToEncode.Text = "Data to Encode in Barcode"
        '
        'gboEncodingProperties
        '
        Me.gboEncodingProperties.Controls.Add(Me.Label2)
        Me.gboEncodingProperties.Controls.Add(Me.ApplyTilde)
        Me.gboEncodingProperties.Controls.Add(Me.cboEncodingMode)
        Me.gboEncodingProperties.Controls.Add(Me.txtZipCode)
        Me.gboEncodingProperties.Controls.Add(Me.lblEncodingMode)
        Me.gboEncodingProperties.Controls.Add(Me.txtServiceClass)
        Me.gboEncodingProperties.Controls.Add(Me.lblServiceClass)
        Me.gboEncodingProperties.Controls.Add(Me.txtCountryCode)
        Me.gboEncodingProperties.Controls.Add(Me.lblCountryCode)
        Me.gboEncodingProperties.Controls.Add(Me.lblMode)
        Me.gboEncodingProperties.Controls.Add(Me.lblZipCode)
        Me.gboEncodingProperties.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboEncodingProperties.Location = New System.Drawing.Point(320, 8)
        Me.gboEncodingProperties.Name = "gboEncodingProperties"
        Me.gboEncodingProperties.Size = New System.Drawing.Size(232, 216)
        Me.gboEncodingProperties.TabIndex = 4
        Me.gboEncodingProperties.TabStop = False
        Me.gboEncodingProperties.Text = "Encoding Properties"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(32, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Apply Tilde"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'ApplyTilde
        '
        Me.ApplyTilde.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyTilde.Location = New System.Drawing.Point(136, 183)
        Me.ApplyTilde.Name = "ApplyTilde"
        Me.ApplyTilde.Size = New System.Drawing.Size(24, 18)
        Me.ApplyTilde.TabIndex = 4
        '
        'cboEncodingMode
        '
        Me.cboEncodingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEncodingMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEncodingMode.Items.AddRange(New Object() {"Mode2", "Mode3", "Mode4", "Mode5", "Mode6"})
        Me.cboEncodingMode.Location = New System.Drawing.Point(136, 24)
        Me.cboEncodingMode.Name = "cboEncodingMode"
        Me.cboEncodingMode.Size = New System.Drawing.Size(72, 23)
        Me.cboEncodingMode.TabIndex = 0
        '
        'txtZipCode
        '
        Me.txtZipCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZipCode.Location = New System.Drawing.Point(136, 154)
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(72, 20)
        Me.txtZipCode.TabIndex = 3
        Me.txtZipCode.Text = ""
        '
        'lblEncodingMode
        '
        Me.lblEncodingMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncodingMode.Location = New System.Drawing.Point(32, 27)
        Me.lblEncodingMode.Name = "lblEncodingMode"
        Me.lblEncodingMode.Size = New System.Drawing.Size(96, 16)
        Me.lblEncodingMode.TabIndex = 4
        Me.lblEncodingMode.Text = "Encoding Mode"
        Me.lblEncodingMode.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtServiceClass
        '
        Me.txtServiceClass.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceClass.Location = New System.Drawing.Point(136, 125)
        Me.txtServiceClass.Name = "txtServiceClass"
        Me.txtServiceClass.Size = New System.Drawing.Size(72, 20)
        Me.txtServiceClass.TabIndex = 2
        Me.txtServiceClass.Text = ""
        '
        'lblServiceClass
        '
        Me.lblServiceClass.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServiceClass.Location = New System.Drawing.Point(32, 127)
        Me.lblServiceClass.Name = "lblServiceClass"
        Me.lblServiceClass.Size = New System.Drawing.Size(96, 16)
        Me.lblServiceClass.TabIndex = 2
        Me.lblServiceClass.Text = "Service Class"
        Me.lblServiceClass.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtCountryCode
        '
        Me.txtCountryCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountryCode.Location = New System.Drawing.Point(136, 96)
        Me.txtCountryCode.Name = "txtCountryCode"
        Me.txtCountryCode.Size = New System.Drawing.Size(72, 20)
        Me.txtCountryCode.TabIndex = 1
        Me.txtCountryCode.Text = ""
        '
        'lblCountryCode
        '
        Me.lblCountryCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountryCode.Location = New System.Drawing.Point(32, 98)
        Me.lblCountryCode.Name = "lblCountryCode"
        Me.lblCountryCode.Size = New System.Drawing.Size(96, 16)
        Me.lblCountryCode.TabIndex = 0
        Me.lblCountryCode.Text = "Country Code"
        Me.lblCountryCode.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(8, 56)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(208, 32)
        Me.lblMode.TabIndex = 7
        Me.lblMode.Text = "The following are only used in modes 2 and 3:"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblZipCode
        '
        Me.lblZipCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZipCode.Location = New System.Drawing.Point(32, 156)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(96, 16)
        Me.lblZipCode.TabIndex = 8
        Me.lblZipCode.Text = "Zip Code"
        Me.lblZipCode.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'tabImageProps
        '
        Me.tabImageProps.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.tabImageProps.Controls.Add(Me.GroupBox3)
        Me.tabImageProps.Controls.Add(Me.GroupBox4)
        Me.tabImageProps.Controls.Add(Me.Label14)
        Me.tabImageProps.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabImageProps.ForeColor = System.Drawing.Color.Black
        Me.tabImageProps.Location = New System.Drawing.Point(4, 22)
        Me.tabImageProps.Name = "tabImageProps"
        Me.tabImageProps.Size = New System.Drawing.Size(560, 230)
        Me.tabImageProps.TabIndex = 2
        Me.tabImageProps.Text = "Image && Color Properties"
        Me.tabImageProps.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.lblBackgroundColor)
        Me.GroupBox3.Controls.Add(Me.btnSetBackgroundColor)
        Me.GroupBox3.Controls.Add(Me.lblBarColor)
        Me.GroupBox3.Controls.Add(Me.btnSetBarColor)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(296, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 184)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Colors"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(20, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 17)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Background Color"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(66, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 17)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Bar Color"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblBackgroundColor
        '
        Me.lblBackgroundColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBackgroundColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBackgroundColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackgroundColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBackgroundColor.Location = New System.Drawing.Point(149, 117)
        Me.lblBackgroundColor.Name = "lblBackgroundColor"
        Me.lblBackgroundColor.Size = New System.Drawing.Size(25, 13)
        Me.lblBackgroundColor.TabIndex = 34
        '
        'btnSetBackgroundColor
        '
        Me.btnSetBackgroundColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnSetBackgroundColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetBackgroundColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSetBackgroundColor.Location = New System.Drawing.Point(200, 105)
        Me.btnSetBackgroundColor.Name = "btnSetBackgroundColor"
        Me.btnSetBackgroundColor.Size = New System.Drawing.Size(32, 25)
        Me.btnSetBackgroundColor.TabIndex = 35
        Me.btnSetBackgroundColor.Text = "Set"
        '
        'lblBarColor
        '
        Me.lblBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBarColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBarColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBarColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBarColor.Location = New System.Drawing.Point(149, 57)
        Me.lblBarColor.Name = "lblBarColor"
        Me.lblBarColor.Size = New System.Drawing.Size(25, 13)
        Me.lblBarColor.TabIndex = 32
        '
        'btnSetBarColor
        '
        Me.btnSetBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnSetBarColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetBarColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSetBarColor.Location = New System.Drawing.Point(200, 45)
        Me.btnSetBarColor.Name = "btnSetBarColor"
        Me.btnSetBarColor.Size = New System.Drawing.Size(32, 25)
        Me.btnSetBarColor.TabIndex = 33
        Me.btnSetBarColor.Text = "Set"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.txtImageDPI)
        Me.GroupBox4.Controls.Add(Me.optBitmap)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.cboRotation)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.optIndMF)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 184)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Image"
        '
        'txtImageDPI
        '
        Me.txtImageDPI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImageDPI.Location = New System.Drawing.Point(24, 24)
        Me.txtImageDPI.Name = "txtImageDPI"
        Me.txtImageDPI.Size = New System.Drawing.Size(56, 21)
        Me.txtImageDPI.TabIndex = 6
        Me.txtImageDPI.Text = "600"
        '
        'optBitmap
        '
        Me.optBitmap.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.optBitmap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBitmap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optBitmap.Location = New System.Drawing.Point(24, 144)
        Me.optBitmap.Name = "optBitmap"
        Me.optBitmap.Size = New System.Drawing.Size(208, 24)
        Me.optBitmap.TabIndex = 11
        Me.optBitmap.Text = "Bitmap"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(24, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 16)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Clipboard Image Type"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRotation
        '
        Me.cboRotation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRotation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRotation.ItemHeight = 15
        Me.cboRotation.Location = New System.Drawing.Point(24, 56)
        Me.cboRotation.MaxDropDownItems = 4
        Me.cboRotation.Name = "cboRotation"
        Me.cboRotation.Size = New System.Drawing.Size(96, 23)
        Me.cboRotation.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(128, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 17)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Image DPI"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(128, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 17)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Orientation"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'optIndMF
        '
        Me.optIndMF.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.optIndMF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIndMF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optIndMF.Location = New System.Drawing.Point(24, 120)
        Me.optIndMF.Name = "optIndMF"
        Me.optIndMF.Size = New System.Drawing.Size(208, 24)
        Me.optIndMF.TabIndex = 9
        Me.optIndMF.Text = "Resolution Independent Metafile"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label14.Location = New System.Drawing.Point(360, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 17)
        Me.Label14.TabIndex = 15
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabCaptionProps
        '
        Me.tabCaptionProps.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.tabCaptionProps.Controls.Add(Me.GroupBox5)
        Me.tabCaptionProps.Location = New System.Drawing.Point(4, 22)
        Me.tabCaptionProps.Name = "tabCaptionProps"
        Me.tabCaptionProps.Size = New System.Drawing.Size(560, 230)
        Me.tabCaptionProps.TabIndex = 3
        Me.tabCaptionProps.Text = "Caption Properties"
        Me.tabCaptionProps.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdSetBottomCaptionFont)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.lblBottomCaptionColor)
        Me.GroupBox5.Controls.Add(Me.lblUpperCaptionColor)
        Me.GroupBox5.Controls.Add(Me.txtUpperCaption)
        Me.GroupBox5.Controls.Add(Me.txtBottomCaption)
        Me.GroupBox5.Controls.Add(Me.cmdCaptionFont)
        Me.GroupBox5.Controls.Add(Me.txtBottomSpace)
        Me.GroupBox5.Controls.Add(Me.txtUpperSpace)
        Me.GroupBox5.Controls.Add(Me.cmdLowerColor)
        Me.GroupBox5.Controls.Add(Me.cmdSetUpperColor)
        Me.GroupBox5.Controls.Add(Me.cboBottomAlignment)
        Me.GroupBox5.Controls.Add(Me.cboUpperAlignment)
        Me.GroupBox5.Controls.Add(Me.lblCaptionFont)
        Me.GroupBox5.Controls.Add(Me.lblLowerCaptionSpace)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.lblUpperCaptionSpace)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(544, 216)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Barcode Captions"
        '
        'cmdSetBottomCaptionFont
        '
        Me.cmdSetBottomCaptionFont.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSetBottomCaptionFont.Location = New System.Drawing.Point(464, 184)
        Me.cmdSetBottomCaptionFont.Name = "cmdSetBottomCaptionFont"
        Me.cmdSetBottomCaptionFont.Size = New System.Drawing.Size(32, 24)
        Me.cmdSetBottomCaptionFont.TabIndex = 22
        Me.cmdSetBottomCaptionFont.Text = "Set"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(296, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Lower Caption Font "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblBottomCaptionColor
        '
        Me.lblBottomCaptionColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBottomCaptionColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBottomCaptionColor.Location = New System.Drawing.Point(464, 127)
        Me.lblBottomCaptionColor.Name = "lblBottomCaptionColor"
        Me.lblBottomCaptionColor.Size = New System.Drawing.Size(25, 16)
        Me.lblBottomCaptionColor.TabIndex = 17
        '
        'lblUpperCaptionColor
        '
        Me.lblUpperCaptionColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblUpperCaptionColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUpperCaptionColor.Location = New System.Drawing.Point(184, 127)
        Me.lblUpperCaptionColor.Name = "lblUpperCaptionColor"
        Me.lblUpperCaptionColor.Size = New System.Drawing.Size(25, 16)
        Me.lblUpperCaptionColor.TabIndex = 5
        '
        'txtUpperCaption
        '
        Me.txtUpperCaption.AutoSize = False
        Me.txtUpperCaption.Location = New System.Drawing.Point(16, 40)
        Me.txtUpperCaption.Multiline = True
        Me.txtUpperCaption.Name = "txtUpperCaption"
        Me.txtUpperCaption.Size = New System.Drawing.Size(230, 32)
        Me.txtUpperCaption.TabIndex = 1
        Me.txtUpperCaption.Text = ""
        '
        'txtBottomCaption
        '
        Me.txtBottomCaption.AutoSize = False
        Me.txtBottomCaption.Location = New System.Drawing.Point(296, 40)
        Me.txtBottomCaption.Multiline = True
        Me.txtBottomCaption.Name = "txtBottomCaption"
        Me.txtBottomCaption.Size = New System.Drawing.Size(230, 32)
        Me.txtBottomCaption.TabIndex = 13
        Me.txtBottomCaption.Text = ""
        '
        'cmdCaptionFont
        '
        Me.cmdCaptionFont.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdCaptionFont.Location = New System.Drawing.Point(184, 184)
        Me.cmdCaptionFont.Name = "cmdCaptionFont"
        Me.cmdCaptionFont.Size = New System.Drawing.Size(32, 24)
        Me.cmdCaptionFont.TabIndex = 10
        Me.cmdCaptionFont.Text = "Set"
        '
        'txtBottomSpace
        '
        Me.txtBottomSpace.Location = New System.Drawing.Point(464, 155)
        Me.txtBottomSpace.Name = "txtBottomSpace"
        Me.txtBottomSpace.Size = New System.Drawing.Size(64, 21)
        Me.txtBottomSpace.TabIndex = 20
        Me.txtBottomSpace.Text = ""
        '
        'txtUpperSpace
        '
        Me.txtUpperSpace.Location = New System.Drawing.Point(184, 154)
        Me.txtUpperSpace.Name = "txtUpperSpace"
        Me.txtUpperSpace.Size = New System.Drawing.Size(64, 21)
        Me.txtUpperSpace.TabIndex = 8
        Me.txtUpperSpace.Text = ""
        '
        'cmdLowerColor
        '
        Me.cmdLowerColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdLowerColor.Location = New System.Drawing.Point(496, 119)
        Me.cmdLowerColor.Name = "cmdLowerColor"
        Me.cmdLowerColor.Size = New System.Drawing.Size(32, 24)
        Me.cmdLowerColor.TabIndex = 18
        Me.cmdLowerColor.Text = "Set"
        '
        'cmdSetUpperColor
        '
        Me.cmdSetUpperColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSetUpperColor.Location = New System.Drawing.Point(216, 119)
        Me.cmdSetUpperColor.Name = "cmdSetUpperColor"
        Me.cmdSetUpperColor.Size = New System.Drawing.Size(32, 24)
        Me.cmdSetUpperColor.TabIndex = 6
        Me.cmdSetUpperColor.Text = "Set"
        '
        'cboBottomAlignment
        '
        Me.cboBottomAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBottomAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cboBottomAlignment.Location = New System.Drawing.Point(464, 84)
        Me.cboBottomAlignment.Name = "cboBottomAlignment"
        Me.cboBottomAlignment.Size = New System.Drawing.Size(64, 23)
        Me.cboBottomAlignment.TabIndex = 15
        '
        'cboUpperAlignment
        '
        Me.cboUpperAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUpperAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cboUpperAlignment.Location = New System.Drawing.Point(184, 84)
        Me.cboUpperAlignment.Name = "cboUpperAlignment"
        Me.cboUpperAlignment.Size = New System.Drawing.Size(64, 23)
        Me.cboUpperAlignment.TabIndex = 3
        '
        'lblCaptionFont
        '
        Me.lblCaptionFont.AutoSize = True
        Me.lblCaptionFont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaptionFont.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCaptionFont.Location = New System.Drawing.Point(16, 191)
        Me.lblCaptionFont.Name = "lblCaptionFont"
        Me.lblCaptionFont.Size = New System.Drawing.Size(116, 17)
        Me.lblCaptionFont.TabIndex = 9
        Me.lblCaptionFont.Text = "Upper Caption Font "
        Me.lblCaptionFont.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblLowerCaptionSpace
        '
        Me.lblLowerCaptionSpace.AutoSize = True
        Me.lblLowerCaptionSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowerCaptionSpace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLowerCaptionSpace.Location = New System.Drawing.Point(296, 159)
        Me.lblLowerCaptionSpace.Name = "lblLowerCaptionSpace"
        Me.lblLowerCaptionSpace.Size = New System.Drawing.Size(147, 17)
        Me.lblLowerCaptionSpace.TabIndex = 19
        Me.lblLowerCaptionSpace.Text = "Lower Caption Space (in.)"
        Me.lblLowerCaptionSpace.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(296, 126)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(117, 17)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Lower Caption Color"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(296, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(143, 17)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Lower Caption Alignment"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(296, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 17)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Bottom Caption"
        '
        'lblUpperCaptionSpace
        '
        Me.lblUpperCaptionSpace.AutoSize = True
        Me.lblUpperCaptionSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpperCaptionSpace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblUpperCaptionSpace.Location = New System.Drawing.Point(16, 158)
        Me.lblUpperCaptionSpace.Name = "lblUpperCaptionSpace"
        Me.lblUpperCaptionSpace.Size = New System.Drawing.Size(147, 17)
        Me.lblUpperCaptionSpace.TabIndex = 7
        Me.lblUpperCaptionSpace.Text = "Upper Caption Space (in.)"
        Me.lblUpperCaptionSpace.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(16, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 17)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Upper Caption Color"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(16, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Upper Caption Alignment"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 17)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Upper Caption"
        '
        'DemoText
        '
        Me.DemoText.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.DemoText.BackColor = System.Drawing.SystemColors.Info
        Me.DemoText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DemoText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoText.Location = New System.Drawing.Point(344, 368)
        Me.DemoText.Multiline = True
        Me.DemoText.Name = "DemoText"
        Me.DemoText.Size = New System.Drawing.Size(232, 56)
        Me.DemoText.TabIndex = 44
        Me.DemoText.Text = ""
        Me.DemoText.Visible = False
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCopyright.Location = New System.Drawing.Point(339, 472)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(242, 16)
        Me.lblCopyright.TabIndex = 45
        Me.lblCopyright.Text = "Copyright © 2003-2010 Sample Barcode Works"
        '
        'DemoLinkLabel
        '
        Me.DemoLinkLabel.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.DemoLinkLabel.AutoSize = True
        Me.DemoLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLinkLabel.Location = New System.Drawing.Point(385, 432)
        Me.DemoLinkLabel.Name = "DemoLinkLabel"
        Me.DemoLinkLabel.Size = New System.Drawing.Size(151, 18)
        Me.DemoLinkLabel.TabIndex = 5
        Me.DemoLinkLabel.TabStop = True
        Me.DemoLinkLabel.Text = "ORDER LICENSE NOW"
        Me.DemoLinkLabel.Visible = False
        Me.DemoLinkLabel.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'PicBox
        '
        Me.PicBox.Location = New System.Drawing.Point(8, 384)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(136, 112)
        Me.PicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBox.TabIndex = 46
        Me.PicBox.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuEdit, Me.MenuItem6})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSaveImage, Me.mnuPrintImage, Me.mnuSaveXMLFile, Me.mnuLoadXMLValues, Me.mnuCreateMultipleBarcodes, Me.MenuItem11, Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuSaveImage
        '
        Me.mnuSaveImage.Index = 0
        Me.mnuSaveImage.Text = "&Save Image File"
        '
        'mnuPrintImage
        '
        Me.mnuPrintImage.Index = 1
        Me.mnuPrintImage.Text = "&Print Image File"
        '
        'mnuSaveXMLFile
        '
        Me.mnuSaveXMLFile.Index = 2
        Me.mnuSaveXMLFile.Text = "S&ave Generator Values"
        '
        'mnuLoadXMLValues
        '
        Me.mnuLoadXMLValues.Index = 3
        Me.mnuLoadXMLValues.Text = "&Load Generator Values"
        '
        'mnuCreateMultipleBarcodes
        '
        Me.mnuCreateMultipleBarcodes.Index = 4
        Me.mnuCreateMultipleBarcodes.Text = "&Create Multiple Barcodes"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 5
        Me.MenuItem11.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 6
        Me.mnuExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 1
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSetToInches, Me.mnuSetToMetric, Me.mnuCopy})
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuSetToInches
        '
        Me.mnuSetToInches.Index = 0
        Me.mnuSetToInches.Text = "Set Unit of Measure to Inches"
        '
        'mnuSetToMetric
        '
        Me.mnuSetToMetric.Checked = True
        Me.mnuSetToMetric.Index = 1
        Me.mnuSetToMetric.Text = "Set Unit of Measure To Metric"
        '
        'mnuCopy
        '
        Me.mnuCopy.Index = 2
        Me.mnuCopy.Text = "Copy Image To Clipboard"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpFile, Me.MenuItem8, Me.mnuAbout})
        Me.MenuItem6.Text = "Help"
        '
        'mnuHelpFile
        '
        Me.mnuHelpFile.Index = 0
        Me.mnuHelpFile.Text = "&Open Help File"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Text = "&About"
        '
        'Barcode
        '
        Me.Barcode.ApplyTilde = True
        Me.Barcode.CaptionAbove = ""
        Me.Barcode.CaptionBelow = ""
        Me.Barcode.CaptionBottomAlignment = System.Drawing.StringAlignment.Center
        Me.Barcode.CaptionBottomColor = System.Drawing.Color.Black
        Me.Barcode.CaptionBottomSpace = 0.1!
        Me.Barcode.CaptionFontAbove = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Barcode.CaptionFontBelow = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Barcode.CaptionTopAlignment = System.Drawing.StringAlignment.Center
        Me.Barcode.CaptionTopColor = System.Drawing.Color.Black
        Me.Barcode.CaptionTopSpace = 0.1!
        Me.Barcode.CountryCode = ""
        Me.Barcode.DataToEncode = "Sample Barcode Works"
        Me.Barcode.DoPaint = True
        Me.Barcode.EncodingMode = IDAutomation.Windows.Forms.Maxicode.EncodingModes.Mode2
        Me.Barcode.Location = New System.Drawing.Point(176, 400)
        Me.Barcode.Name = "Barcode"
        Me.Barcode.NumberOfCodes = 1
        Me.Barcode.OneBitPerPixelImage = False
        Me.Barcode.PositionOfCode = 1
        Me.Barcode.Resolution = IDAutomation.Windows.Forms.Maxicode.Resolutions.Resolution_096_DPI
        Me.Barcode.ResolutionCustomDPI = 96!
        Me.Barcode.ResolutionPrinterToUse = ""
        Me.Barcode.RotationAngle = IDAutomation.Windows.Forms.Maxicode.RotationAngles.RotateNoneFlipNone
        Me.Barcode.ServiceClass = ""
        Me.Barcode.Size = New System.Drawing.Size(96, 107)
        Me.Barcode.TabIndex = 47
        Me.Barcode.Visible = False
        Me.Barcode.ZipCode = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(312, 16)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Image Preview   (may not reflect actual size and dimensions)"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(584, 521)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Barcode)
        Me.Controls.Add(Me.DemoText)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.DemoLinkLabel)
        Me.Controls.Add(Me.PicBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnPrintImage)
        Me.Controls.Add(Me.btnCopy2Clip)
        Me.Controls.Add(Me.btnGenerateImageFile)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Sample Barcode Works MaxiCode Barcode Image Generator Version 2010"
        Me.TabControl1.ResumeLayout(False)
        Me.tabBarcodeProps.ResumeLayout(False)
        Me.gboEncodingProperties.ResumeLayout(False)
        Me.tabImageProps.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.tabCaptionProps.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
