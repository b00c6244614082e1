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

    Friend WithEvents btnCopy2Clip As System.Windows.Forms.Button
    Friend WithEvents btnPrintImage As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnGenerateImageFile As System.Windows.Forms.Button
    Friend WithEvents pboIDAutomation As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents optBitmap As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents optIndMF As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tabCaptionProps As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBottomCaptionColor As System.Windows.Forms.Label
    Friend WithEvents lblUpperCaptionColor As System.Windows.Forms.Label
    Friend WithEvents txtBottomCaption As System.Windows.Forms.TextBox
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
    Friend WithEvents txtBottomSpace As System.Windows.Forms.TextBox
    Friend WithEvents cmdLowerColor As System.Windows.Forms.Button
    Friend WithEvents cboBottomAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents lblCaptionFont As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPDFColumns As System.Windows.Forms.Label
    Friend WithEvents lblLMargin As System.Windows.Forms.Label
    Friend WithEvents lblTMargin As System.Windows.Forms.Label
    Friend WithEvents lblXtoYRatio As System.Windows.Forms.Label
    Friend WithEvents txtXCM As System.Windows.Forms.TextBox
    Friend WithEvents txtPDFRows As System.Windows.Forms.TextBox
    Friend WithEvents txtPDFColumns As System.Windows.Forms.TextBox
    Friend WithEvents lblPDFMode As System.Windows.Forms.Label
    Friend WithEvents lblPDFRows As System.Windows.Forms.Label
    Friend WithEvents txtPDFEC As System.Windows.Forms.TextBox
    Friend WithEvents lblPDFEC As System.Windows.Forms.Label
    Friend WithEvents lblDataToEncode As System.Windows.Forms.Label
    Friend WithEvents txtDataToEncode As System.Windows.Forms.TextBox
    Friend WithEvents DemoText As System.Windows.Forms.TextBox
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents DemoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents txtImageDPI As System.Windows.Forms.TextBox
    Friend WithEvents cboRotation As System.Windows.Forms.ComboBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cmdSetBottomCaptionFont As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveImage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintImage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetToInches As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetToMetric As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.MenuItem
    Friend WithEvents tabMacroPDF As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMacroPDFFileID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMacroPDFSegmentIndex As System.Windows.Forms.TextBox
    Friend WithEvents chkMacroPDFEnable As System.Windows.Forms.CheckBox
    Friend WithEvents chkMacroPDFLastSegment As System.Windows.Forms.CheckBox
    Friend WithEvents mnuSaveXMLFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCreateMultipleBarcodes As System.Windows.Forms.MenuItem
    Friend WithEvents txtLeftMargin As System.Windows.Forms.TextBox
    Friend WithEvents ApplyTilde As System.Windows.Forms.CheckBox
    Friend WithEvents txtTopMargin As System.Windows.Forms.TextBox
    Friend WithEvents PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Barcode As IDAutomation.Windows.Forms.PDF417Barcode.PDF417Barcode
    Friend WithEvents mnuHelpFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoadXMLValues As System.Windows.Forms.MenuItem
    Friend WithEvents cboEncodingMode As System.Windows.Forms.ComboBox
    Friend WithEvents chkTruncate As System.Windows.Forms.CheckBox
    Friend WithEvents lblXDim As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents txtXYRatio As System.Windows.Forms.TextBox
    Friend WithEvents lblLowerCaptionSpace As System.Windows.Forms.Label
    Friend WithEvents lblUpperCaptionSpace As System.Windows.Forms.Label
    Friend WithEvents txtUpperCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtUpperSpace As System.Windows.Forms.TextBox
    Friend WithEvents cmdSetUpperColor As System.Windows.Forms.Button
    Friend WithEvents cboUpperAlignment As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.pboIDAutomation = New System.Windows.Forms.PictureBox()
        Me.btnGenerateImageFile = New System.Windows.Forms.Button()
        Me.btnCopy2Clip = New System.Windows.Forms.Button()
        Me.btnPrintImage = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabBarcodeProps = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPDFColumns = New System.Windows.Forms.Label()
        Me.lblLMargin = New System.Windows.Forms.Label()
        Me.txtTopMargin = New System.Windows.Forms.TextBox()
        Me.txtLeftMargin = New System.Windows.Forms.TextBox()
        Me.lblTMargin = New System.Windows.Forms.Label()
        Me.lblXtoYRatio = New System.Windows.Forms.Label()
        Me.lblXDim = New System.Windows.Forms.Label()
        Me.txtXCM = New System.Windows.Forms.TextBox()
        Me.txtXYRatio = New System.Windows.Forms.TextBox()
        Me.chkTruncate = New System.Windows.Forms.CheckBox()
        Me.ApplyTilde = New System.Windows.Forms.CheckBox()
        Me.txtPDFRows = New System.Windows.Forms.TextBox()
        Me.txtPDFColumns = New System.Windows.Forms.TextBox()
        Me.cboEncodingMode = New System.Windows.Forms.ComboBox()
        Me.lblPDFMode = New System.Windows.Forms.Label()
        Me.lblPDFRows = New System.Windows.Forms.Label()
        Me.txtPDFEC = New System.Windows.Forms.TextBox()
        Me.lblPDFEC = New System.Windows.Forms.Label()
        Me.lblDataToEncode = New System.Windows.Forms.Label()
        Me.txtDataToEncode = New System.Windows.Forms.TextBox()
        Me.tabMacroPDF = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkMacroPDFLastSegment = New System.Windows.Forms.CheckBox()
        Me.chkMacroPDFEnable = New System.Windows.Forms.CheckBox()
        Me.txtMacroPDFFileID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMacroPDFSegmentIndex = New System.Windows.Forms.TextBox()
        Me.tabImageProps = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblBackgroundColor = New System.Windows.Forms.Label()
        Me.btnSetBackgroundColor = New System.Windows.Forms.Button()
        Me.lblBarColor = New System.Windows.Forms.Label()
        Me.btnSetBarColor = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtImageDPI = New System.Windows.Forms.TextBox()
        Me.optBitmap = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboRotation = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.optIndMF = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tabCaptionProps = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdSetBottomCaptionFont = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblBottomCaptionColor = New System.Windows.Forms.Label()
        Me.lblUpperCaptionColor = New System.Windows.Forms.Label()
        Me.txtUpperCaption = New System.Windows.Forms.TextBox()
        Me.txtBottomCaption = New System.Windows.Forms.TextBox()
        Me.cmdCaptionFont = New System.Windows.Forms.Button()
        Me.txtBottomSpace = New System.Windows.Forms.TextBox()
        Me.txtUpperSpace = New System.Windows.Forms.TextBox()
        Me.cmdLowerColor = New System.Windows.Forms.Button()
        Me.cmdSetUpperColor = New System.Windows.Forms.Button()
        Me.cboBottomAlignment = New System.Windows.Forms.ComboBox()
        Me.cboUpperAlignment = New System.Windows.Forms.ComboBox()
        Me.lblCaptionFont = New System.Windows.Forms.Label()
        Me.lblLowerCaptionSpace = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblUpperCaptionSpace = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DemoText = New System.Windows.Forms.TextBox()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.DemoLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicBox = New System.Windows.Forms.PictureBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuSaveImage = New System.Windows.Forms.MenuItem()
        Me.mnuPrintImage = New System.Windows.Forms.MenuItem()
        Me.mnuSaveXMLFile = New System.Windows.Forms.MenuItem()
        Me.mnuLoadXMLValues = New System.Windows.Forms.MenuItem()
        Me.mnuCreateMultipleBarcodes = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuEdit = New System.Windows.Forms.MenuItem()
        Me.mnuSetToInches = New System.Windows.Forms.MenuItem()
        Me.mnuSetToMetric = New System.Windows.Forms.MenuItem()
        Me.mnuCopy = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuHelpFile = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.Barcode = New IDAutomation.Windows.Forms.PDF417Barcode.PDF417Barcode()
        Me.TabControl1.SuspendLayout()
        Me.tabBarcodeProps.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabMacroPDF.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabImageProps.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tabCaptionProps.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pboIDAutomation
        '
        Me.pboIDAutomation.Image = CType(resources.GetObject("pboIDAutomation.Image"), System.Drawing.Image)
        Me.pboIDAutomation.Location = New System.Drawing.Point(72, 272)
        Me.pboIDAutomation.Name = "pboIDAutomation"
        Me.pboIDAutomation.Size = New System.Drawing.Size(464, 64)
        Me.pboIDAutomation.TabIndex = 26
        Me.pboIDAutomation.TabStop = False
        '
        'btnGenerateImageFile
        '
        Me.btnGenerateImageFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateImageFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGenerateImageFile.Location = New System.Drawing.Point(8, 344)
        Me.btnGenerateImageFile.Name = "btnGenerateImageFile"
        Me.btnGenerateImageFile.Size = New System.Drawing.Size(128, 23)
        Me.btnGenerateImageFile.TabIndex = 28
        Me.btnGenerateImageFile.Text = "Generate Image File"
        '
        'btnCopy2Clip
        '
        Me.btnCopy2Clip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy2Clip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCopy2Clip.Location = New System.Drawing.Point(162, 344)
        Me.btnCopy2Clip.Name = "btnCopy2Clip"
        Me.btnCopy2Clip.Size = New System.Drawing.Size(128, 23)
        Me.btnCopy2Clip.TabIndex = 29
        Me.btnCopy2Clip.Text = "Copy to Clipboard"
        '
        'btnPrintImage
        '
        Me.btnPrintImage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrintImage.Location = New System.Drawing.Point(316, 344)
        Me.btnPrintImage.Name = "btnPrintImage"
        Me.btnPrintImage.Size = New System.Drawing.Size(128, 23)
        Me.btnPrintImage.TabIndex = 30
        Me.btnPrintImage.Text = "Print Image"
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHelp.Location = New System.Drawing.Point(470, 344)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(128, 23)
        Me.btnHelp.TabIndex = 32
        Me.btnHelp.Text = "Help"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Image Preview   (may not reflect actual size and dimensions)"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabBarcodeProps)
        Me.TabControl1.Controls.Add(Me.tabMacroPDF)
        Me.TabControl1.Controls.Add(Me.tabImageProps)
        Me.TabControl1.Controls.Add(Me.tabCaptionProps)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(592, 256)
        Me.TabControl1.TabIndex = 39
        '
        'tabBarcodeProps
        '
        Me.tabBarcodeProps.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.tabBarcodeProps.Controls.Add(Me.GroupBox1)
        Me.tabBarcodeProps.Controls.Add(Me.lblDataToEncode)
        Me.tabBarcodeProps.Controls.Add(Me.txtDataToEncode)
        Me.tabBarcodeProps.Location = New System.Drawing.Point(4, 24)
        Me.tabBarcodeProps.Name = "tabBarcodeProps"
        Me.tabBarcodeProps.Size = New System.Drawing.Size(584, 228)
        Me.tabBarcodeProps.TabIndex = 0
        Me.tabBarcodeProps.Text = "Barcode Properties"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPDFColumns)
        Me.GroupBox1.Controls.Add(Me.lblLMargin)
        Me.GroupBox1.Controls.Add(Me.txtTopMargin)
        Me.GroupBox1.Controls.Add(Me.txtLeftMargin)
        Me.GroupBox1.Controls.Add(Me.lblTMargin)
        Me.GroupBox1.Controls.Add(Me.lblXtoYRatio)
        Me.GroupBox1.Controls.Add(Me.lblXDim)
        Me.GroupBox1.Controls.Add(Me.txtXCM)
        Me.GroupBox1.Controls.Add(Me.txtXYRatio)
        Me.GroupBox1.Controls.Add(Me.chkTruncate)
        Me.GroupBox1.Controls.Add(Me.ApplyTilde)
        Me.GroupBox1.Controls.Add(Me.txtPDFRows)
        Me.GroupBox1.Controls.Add(Me.txtPDFColumns)
        Me.GroupBox1.Controls.Add(Me.cboEncodingMode)
        Me.GroupBox1.Controls.Add(Me.lblPDFMode)
        Me.GroupBox1.Controls.Add(Me.lblPDFRows)
        Me.GroupBox1.Controls.Add(Me.txtPDFEC)
        Me.GroupBox1.Controls.Add(Me.lblPDFEC)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(300, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(284, 212)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Barcode Properties (in CM)"
        '
        'lblPDFColumns
        '
        Me.lblPDFColumns.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFColumns.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPDFColumns.Location = New System.Drawing.Point(153, 27)
        Me.lblPDFColumns.Name = "lblPDFColumns"
        Me.lblPDFColumns.Size = New System.Drawing.Size(81, 17)
        Me.lblPDFColumns.TabIndex = 12
        Me.lblPDFColumns.Text = "PDF Columns"
        Me.lblPDFColumns.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblLMargin
        '
        Me.lblLMargin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLMargin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLMargin.Location = New System.Drawing.Point(7, 27)
        Me.lblLMargin.Name = "lblLMargin"
        Me.lblLMargin.Size = New System.Drawing.Size(75, 17)
        Me.lblLMargin.TabIndex = 0
        Me.lblLMargin.Text = "Left Margin"
        Me.lblLMargin.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtTopMargin
        '
        Me.txtTopMargin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTopMargin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTopMargin.Location = New System.Drawing.Point(90, 62)
        Me.txtTopMargin.Name = "txtTopMargin"
        Me.txtTopMargin.Size = New System.Drawing.Size(56, 22)
        Me.txtTopMargin.TabIndex = 3
        Me.txtTopMargin.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtTopMargin, "The distance between the top of the barcode image and the barcode.")
        '
        'txtLeftMargin
        '
        Me.txtLeftMargin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLeftMargin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeftMargin.Location = New System.Drawing.Point(90, 24)
        Me.txtLeftMargin.Name = "txtLeftMargin"
        Me.txtLeftMargin.Size = New System.Drawing.Size(56, 22)
        Me.txtLeftMargin.TabIndex = 1
        Me.txtLeftMargin.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtLeftMargin, "The distance between the left edge of the barcode image and the barcode.")
        '
        'lblTMargin
        '
        Me.lblTMargin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTMargin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTMargin.Location = New System.Drawing.Point(7, 65)
        Me.lblTMargin.Name = "lblTMargin"
        Me.lblTMargin.Size = New System.Drawing.Size(75, 17)
        Me.lblTMargin.TabIndex = 2
        Me.lblTMargin.Text = "Top Margin"
        Me.lblTMargin.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblXtoYRatio
        '
        Me.lblXtoYRatio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXtoYRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblXtoYRatio.Location = New System.Drawing.Point(7, 141)
        Me.lblXtoYRatio.Name = "lblXtoYRatio"
        Me.lblXtoYRatio.Size = New System.Drawing.Size(75, 17)
        Me.lblXtoYRatio.TabIndex = 8
        Me.lblXtoYRatio.Text = "X to Y Ratio"
        Me.lblXtoYRatio.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblXDim
        '
        Me.lblXDim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXDim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblXDim.Location = New System.Drawing.Point(5, 103)
        Me.lblXDim.Name = "lblXDim"
        Me.lblXDim.Size = New System.Drawing.Size(79, 17)
        Me.lblXDim.TabIndex = 4
        Me.lblXDim.Text = "X Dimension"
        Me.lblXDim.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtXCM
        '
        Me.txtXCM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtXCM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXCM.Location = New System.Drawing.Point(90, 100)
        Me.txtXCM.Name = "txtXCM"
        Me.txtXCM.Size = New System.Drawing.Size(56, 22)
        Me.txtXCM.TabIndex = 5
        Me.txtXCM.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtXCM, "The width of one module in the barcode")
        '
        'txtXYRatio
        '
        Me.txtXYRatio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtXYRatio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXYRatio.Location = New System.Drawing.Point(90, 138)
        Me.txtXYRatio.Name = "txtXYRatio"
        Me.txtXYRatio.Size = New System.Drawing.Size(56, 22)
        Me.txtXYRatio.TabIndex = 9
        Me.txtXYRatio.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtXYRatio, "The ratio between the height of a module and the width of a module")
        '
        'chkTruncate
        '
        Me.chkTruncate.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.chkTruncate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTruncate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTruncate.Location = New System.Drawing.Point(184, 184)
        Me.chkTruncate.Name = "chkTruncate"
        Me.chkTruncate.Size = New System.Drawing.Size(80, 16)
        Me.chkTruncate.TabIndex = 19
        Me.chkTruncate.Text = "Truncated"
        Me.chkTruncate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkTruncate, "Truncate the PDF417 barcode by removing the stop pattern and closing guard bar.")
        '
        'ApplyTilde
        '
        Me.ApplyTilde.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ApplyTilde.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyTilde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ApplyTilde.Location = New System.Drawing.Point(184, 144)
        Me.ApplyTilde.Name = "ApplyTilde"
        Me.ApplyTilde.Size = New System.Drawing.Size(88, 16)
        Me.ApplyTilde.TabIndex = 18
        Me.ApplyTilde.Text = "Apply Tilde"
        Me.ApplyTilde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPDFRows
        '
        Me.txtPDFRows.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPDFRows.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDFRows.Location = New System.Drawing.Point(242, 62)
        Me.txtPDFRows.Name = "txtPDFRows"
        Me.txtPDFRows.Size = New System.Drawing.Size(32, 22)
        Me.txtPDFRows.TabIndex = 15
        Me.txtPDFRows.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtPDFRows, "The number of rows in the PDF417 barcode.  Set to 0 to allow the Image Generator " & _
        "to choose the optimal number of rows based on the amount of data.")
        '
        'txtPDFColumns
        '
        Me.txtPDFColumns.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPDFColumns.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDFColumns.Location = New System.Drawing.Point(242, 24)
        Me.txtPDFColumns.Name = "txtPDFColumns"
        Me.txtPDFColumns.Size = New System.Drawing.Size(32, 22)
        Me.txtPDFColumns.TabIndex = 13
        Me.txtPDFColumns.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtPDFColumns, "The number of columns in the PDF417 barcode.  Set to 0 to allow the Image Generat" & _
        "or to choose the optimal number of columns based on the amount of data.")
        '
        'cboEncodingMode
        '
        Me.cboEncodingMode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cboEncodingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEncodingMode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEncodingMode.Items.AddRange(New Object() {"Binary", "Text"})
        Me.cboEncodingMode.Location = New System.Drawing.Point(90, 176)
        Me.cboEncodingMode.Name = "cboEncodingMode"
        Me.cboEncodingMode.Size = New System.Drawing.Size(72, 24)
        Me.cboEncodingMode.Sorted = True
        Me.cboEncodingMode.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cboEncodingMode, "The type of encoding the PDF417 barcode should use for encoding the data.  Check " & _
        "the manual for specifics on this setting.")
        '
        'lblPDFMode
        '
        Me.lblPDFMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPDFMode.Location = New System.Drawing.Point(7, 180)
        Me.lblPDFMode.Name = "lblPDFMode"
        Me.lblPDFMode.Size = New System.Drawing.Size(75, 17)
        Me.lblPDFMode.TabIndex = 10
        Me.lblPDFMode.Text = "PDF Mode"
        Me.lblPDFMode.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblPDFRows
        '
        Me.lblPDFRows.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFRows.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPDFRows.Location = New System.Drawing.Point(153, 65)
        Me.lblPDFRows.Name = "lblPDFRows"
        Me.lblPDFRows.Size = New System.Drawing.Size(81, 17)
        Me.lblPDFRows.TabIndex = 14
        Me.lblPDFRows.Text = "PDF Rows"
        Me.lblPDFRows.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txtPDFEC
        '
        Me.txtPDFEC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPDFEC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDFEC.Location = New System.Drawing.Point(242, 100)
        Me.txtPDFEC.Name = "txtPDFEC"
        Me.txtPDFEC.Size = New System.Drawing.Size(32, 22)
        Me.txtPDFEC.TabIndex = 17
        Me.txtPDFEC.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtPDFEC, "The Error Correction Level of the PDF417 barcode.  A value from 1 (lowest error " & _
        "correction) - 8 (most error correction).  Set this value to 0 to allow the Image" & _
        " Generator to choose the optimal amount of error correction for the amount of da" & _
        "ta being encoded.")
        '
        'lblPDFEC
        '
        Me.lblPDFEC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFEC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPDFEC.Location = New System.Drawing.Point(153, 103)
        Me.lblPDFEC.Name = "lblPDFEC"
        Me.lblPDFEC.Size = New System.Drawing.Size(81, 17)
        Me.lblPDFEC.TabIndex = 16
        Me.lblPDFEC.Text = "PDF EC"
        Me.lblPDFEC.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblDataToEncode
        '
        Me.lblDataToEncode.AutoSize = True
        Me.lblDataToEncode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataToEncode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDataToEncode.Location = New System.Drawing.Point(8, 8)
        Me.lblDataToEncode.Name = "lblDataToEncode"
        Me.lblDataToEncode.Size = New System.Drawing.Size(175, 18)
        Me.lblDataToEncode.TabIndex = 0
        Me.lblDataToEncode.Text = "Data to Encode in Barcode"
        '
        'txtDataToEncode
        '
        Me.txtDataToEncode.AcceptsReturn = True
        Me.txtDataToEncode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataToEncode.Location = New System.Drawing.Point(8, 28)
        Me.txtDataToEncode.Multiline = True
        Me.txtDataToEncode.Name = "txtDataToEncode"
        Me.txtDataToEncode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDataToEncode.Size = New System.Drawing.Size(288, 192)
        Me.txtDataToEncode.TabIndex = 1
        Me.txtDataToEncode.Text = ""
        '
        'tabMacroPDF
        '
        Me.tabMacroPDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.tabMacroPDF.Controls.Add(Me.GroupBox2)
        Me.tabMacroPDF.Location = New System.Drawing.Point(4, 22)
        Me.tabMacroPDF.Name = "tabMacroPDF"
        Me.tabMacroPDF.Size = New System.Drawing.Size(584, 230)
        Me.tabMacroPDF.TabIndex = 4
        Me.tabMacroPDF.Text = "MacroPDF"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkMacroPDFLastSegment)
        Me.GroupBox2.Controls.Add(Me.chkMacroPDFEnable)
        Me.GroupBox2.Controls.Add(Me.txtMacroPDFFileID)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtMacroPDFSegmentIndex)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(104, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 168)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Macro PDF Properties"
        '
        'chkMacroPDFLastSegment
        '
        Me.chkMacroPDFLastSegment.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.chkMacroPDFLastSegment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMacroPDFLastSegment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkMacroPDFLastSegment.Location = New System.Drawing.Point(168, 131)
        Me.chkMacroPDFLastSegment.Name = "chkMacroPDFLastSegment"
        Me.chkMacroPDFLastSegment.Size = New System.Drawing.Size(162, 16)
        Me.chkMacroPDFLastSegment.TabIndex = 20
        Me.chkMacroPDFLastSegment.Text = "MacroPDF Last Segment"
        Me.chkMacroPDFLastSegment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkMacroPDFLastSegment, "Indicates that this is the final barcode in the MacroPDF sequence.")
        '
        'chkMacroPDFEnable
        '
        Me.chkMacroPDFEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.chkMacroPDFEnable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMacroPDFEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkMacroPDFEnable.Location = New System.Drawing.Point(168, 32)
        Me.chkMacroPDFEnable.Name = "chkMacroPDFEnable"
        Me.chkMacroPDFEnable.Size = New System.Drawing.Size(124, 16)
        Me.chkMacroPDFEnable.TabIndex = 19
        Me.chkMacroPDFEnable.Text = "MacroPDF Enable"
        Me.chkMacroPDFEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkMacroPDFEnable, "Indicates that this barcode is part of a MacroPDF sequence.")
        '
        'txtMacroPDFFileID
        '
        Me.txtMacroPDFFileID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMacroPDFFileID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacroPDFFileID.Location = New System.Drawing.Point(168, 63)
        Me.txtMacroPDFFileID.Name = "txtMacroPDFFileID"
        Me.txtMacroPDFFileID.Size = New System.Drawing.Size(104, 22)
        Me.txtMacroPDFFileID.TabIndex = 3
        Me.txtMacroPDFFileID.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtMacroPDFFileID, "Assigns a file id to the MacroPDF barcode. Each barcode in the MacroPDF sequence " & _
        "must have the same file id assigned to it. Default is 0; valid options are 0-899" & _
        ". ")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "MacroPDF File ID"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip1.SetToolTip(Me.Label5, "Assigns a file id to the MacroPDF barcode. Each barcode in the MacroPDF sequence " & _
        "must have the same file id assigned to it. Default is 0; valid options are 0-899" & _
        ". ")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 17)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "MacroPDF Segment Index "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip1.SetToolTip(Me.Label8, "The index number of this MacroPDF barcode in relation to the set. Default is 0; v" & _
        "alid options are 0-99998; each barcode in the MacroPDF sequence must have a uniq" & _
        "ue segment index, starting at zero and incrementing thereafter. ")
        '
        'txtMacroPDFSegmentIndex
        '
        Me.txtMacroPDFSegmentIndex.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMacroPDFSegmentIndex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacroPDFSegmentIndex.Location = New System.Drawing.Point(168, 97)
        Me.txtMacroPDFSegmentIndex.Name = "txtMacroPDFSegmentIndex"
        Me.txtMacroPDFSegmentIndex.Size = New System.Drawing.Size(104, 22)
        Me.txtMacroPDFSegmentIndex.TabIndex = 5
        Me.txtMacroPDFSegmentIndex.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtMacroPDFSegmentIndex, "The index number of this MacroPDF barcode in relation to the set. Default is 0; v" & _
        "alid options are 0-99998; each barcode in the MacroPDF sequence must have a uniq" & _
        "ue segment index, starting at zero and incrementing thereafter. ")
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
        Me.tabImageProps.Size = New System.Drawing.Size(584, 230)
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
        Me.GroupBox3.Location = New System.Drawing.Point(304, 24)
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
        Me.Label6.Location = New System.Drawing.Point(20, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 17)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Background Color"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(66, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 17)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Bar Color"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblBackgroundColor
        '
        Me.lblBackgroundColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBackgroundColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBackgroundColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackgroundColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBackgroundColor.Location = New System.Drawing.Point(149, 121)
        Me.lblBackgroundColor.Name = "lblBackgroundColor"
        Me.lblBackgroundColor.Size = New System.Drawing.Size(25, 13)
        Me.lblBackgroundColor.TabIndex = 34
        '
        'btnSetBackgroundColor
        '
        Me.btnSetBackgroundColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnSetBackgroundColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetBackgroundColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSetBackgroundColor.Location = New System.Drawing.Point(200, 109)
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
        Me.lblBarColor.Location = New System.Drawing.Point(149, 56)
        Me.lblBarColor.Name = "lblBarColor"
        Me.lblBarColor.Size = New System.Drawing.Size(25, 13)
        Me.lblBarColor.TabIndex = 32
        '
        'btnSetBarColor
        '
        Me.btnSetBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnSetBarColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetBarColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSetBarColor.Location = New System.Drawing.Point(200, 44)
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
        Me.GroupBox4.Location = New System.Drawing.Point(24, 24)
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
        Me.txtImageDPI.Text = "300"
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
        Me.Label11.Location = New System.Drawing.Point(128, 28)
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
        Me.Label12.Location = New System.Drawing.Point(128, 62)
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
        Me.tabCaptionProps.Size = New System.Drawing.Size(584, 230)
        Me.tabCaptionProps.TabIndex = 3
        Me.tabCaptionProps.Text = "Caption Properties"
        Me.tabCaptionProps.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdSetBottomCaptionFont)
        Me.GroupBox5.Controls.Add(Me.Label27)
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
        Me.GroupBox5.Size = New System.Drawing.Size(568, 216)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Barcode Captions"
        '
        'cmdSetBottomCaptionFont
        '
        Me.cmdSetBottomCaptionFont.Location = New System.Drawing.Point(488, 184)
        Me.cmdSetBottomCaptionFont.Name = "cmdSetBottomCaptionFont"
        Me.cmdSetBottomCaptionFont.Size = New System.Drawing.Size(32, 24)
        Me.cmdSetBottomCaptionFont.TabIndex = 24
        Me.cmdSetBottomCaptionFont.Text = "Set"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(312, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(112, 17)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Lower Caption Font"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblBottomCaptionColor
        '
        Me.lblBottomCaptionColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBottomCaptionColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBottomCaptionColor.Location = New System.Drawing.Point(488, 127)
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
        Me.txtUpperCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpperCaption.Location = New System.Drawing.Point(8, 40)
        Me.txtUpperCaption.Multiline = True
        Me.txtUpperCaption.Name = "txtUpperCaption"
        Me.txtUpperCaption.Size = New System.Drawing.Size(240, 32)
        Me.txtUpperCaption.TabIndex = 1
        Me.txtUpperCaption.Text = ""
        '
        'txtBottomCaption
        '
        Me.txtBottomCaption.AutoSize = False
        Me.txtBottomCaption.Location = New System.Drawing.Point(312, 40)
        Me.txtBottomCaption.Multiline = True
        Me.txtBottomCaption.Name = "txtBottomCaption"
        Me.txtBottomCaption.Size = New System.Drawing.Size(240, 32)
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
        Me.txtBottomSpace.Location = New System.Drawing.Point(488, 155)
        Me.txtBottomSpace.Name = "txtBottomSpace"
        Me.txtBottomSpace.Size = New System.Drawing.Size(64, 21)
        Me.txtBottomSpace.TabIndex = 20
        Me.txtBottomSpace.Text = ""
        '
        'txtUpperSpace
        '
        Me.txtUpperSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpperSpace.Location = New System.Drawing.Point(184, 155)
        Me.txtUpperSpace.Name = "txtUpperSpace"
        Me.txtUpperSpace.Size = New System.Drawing.Size(64, 21)
        Me.txtUpperSpace.TabIndex = 8
        Me.txtUpperSpace.Text = ""
        '
        'cmdLowerColor
        '
        Me.cmdLowerColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdLowerColor.Location = New System.Drawing.Point(520, 119)
        Me.cmdLowerColor.Name = "cmdLowerColor"
        Me.cmdLowerColor.Size = New System.Drawing.Size(32, 24)
        Me.cmdLowerColor.TabIndex = 18
        Me.cmdLowerColor.Text = "Set"
        '
        'cmdSetUpperColor
        '
        Me.cmdSetUpperColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmdSetUpperColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.cboBottomAlignment.Location = New System.Drawing.Point(488, 84)
        Me.cboBottomAlignment.Name = "cboBottomAlignment"
        Me.cboBottomAlignment.Size = New System.Drawing.Size(64, 23)
        Me.cboBottomAlignment.TabIndex = 15
        '
        'cboUpperAlignment
        '
        Me.cboUpperAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUpperAlignment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpperAlignment.ItemHeight = 15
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
        Me.lblCaptionFont.Location = New System.Drawing.Point(8, 189)
        Me.lblCaptionFont.Name = "lblCaptionFont"
        Me.lblCaptionFont.Size = New System.Drawing.Size(112, 17)
        Me.lblCaptionFont.TabIndex = 9
        Me.lblCaptionFont.Text = "Upper Caption Font"
        Me.lblCaptionFont.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblLowerCaptionSpace
        '
        Me.lblLowerCaptionSpace.AutoSize = True
        Me.lblLowerCaptionSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowerCaptionSpace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLowerCaptionSpace.Location = New System.Drawing.Point(312, 158)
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
        Me.Label20.Location = New System.Drawing.Point(312, 124)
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
        Me.Label21.Location = New System.Drawing.Point(312, 88)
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
        Me.Label22.Location = New System.Drawing.Point(312, 24)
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
        Me.lblUpperCaptionSpace.Location = New System.Drawing.Point(8, 158)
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
        Me.Label17.Location = New System.Drawing.Point(8, 124)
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
        Me.Label16.Location = New System.Drawing.Point(8, 88)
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
        Me.Label15.Location = New System.Drawing.Point(8, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 17)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Upper Caption"
        '
        'DemoText
        '
        Me.DemoText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DemoText.BackColor = System.Drawing.SystemColors.Info
        Me.DemoText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DemoText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoText.Location = New System.Drawing.Point(366, 376)
        Me.DemoText.Multiline = True
        Me.DemoText.Name = "DemoText"
        Me.DemoText.Size = New System.Drawing.Size(232, 72)
        Me.DemoText.TabIndex = 41
        Me.DemoText.Text = ""
        Me.DemoText.Visible = False
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCopyright.Location = New System.Drawing.Point(361, 497)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(242, 16)
        Me.lblCopyright.TabIndex = 42
        Me.lblCopyright.Text = "Copyright © 2003-2011 BarcodeVendor.example, Inc."
        '
        'DemoLinkLabel
        '
        Me.DemoLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DemoLinkLabel.AutoSize = True
        Me.DemoLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLinkLabel.Location = New System.Drawing.Point(407, 456)
        Me.DemoLinkLabel.Name = "DemoLinkLabel"
        Me.DemoLinkLabel.Size = New System.Drawing.Size(151, 18)
        Me.DemoLinkLabel.TabIndex = 40
        Me.DemoLinkLabel.TabStop = True
        Me.DemoLinkLabel.Text = "ORDER LICENSE NOW"
        Me.DemoLinkLabel.Visible = False
        Me.DemoLinkLabel.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        '
        'PicBox
        '
        Me.PicBox.Location = New System.Drawing.Point(16, 400)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(160, 72)
        Me.PicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBox.TabIndex = 43
        Me.PicBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBox, "Image Preview   (may not reflect actual size and dimensions)")
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuEdit, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSaveImage, Me.mnuPrintImage, Me.mnuSaveXMLFile, Me.mnuLoadXMLValues, Me.mnuCreateMultipleBarcodes, Me.MenuItem4, Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuSaveImage
        '
        Me.mnuSaveImage.Index = 0
        Me.mnuSaveImage.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSaveImage.Text = "&Save Image File"
        '
        'mnuPrintImage
        '
        Me.mnuPrintImage.Index = 1
        Me.mnuPrintImage.Shortcut = System.Windows.Forms.Shortcut.CtrlP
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
        'MenuItem4
        '
        Me.MenuItem4.Index = 5
        Me.MenuItem4.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 6
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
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
        Me.mnuCopy.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftC
        Me.mnuCopy.Text = "Copy Image To Clipboard"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpFile, Me.MenuItem13, Me.mnuAbout})
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelpFile
        '
        Me.mnuHelpFile.Index = 0
        Me.mnuHelpFile.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelpFile.Text = "&Open Help File"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "-"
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
        Me.Barcode.CaptionBottomSpace = CType(0.1!, Single)
        Me.Barcode.CaptionFontAbove = CType(New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel), System.Drawing.Font)
        Me.Barcode.CaptionFontBelow = CType(New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel), System.Drawing.Font)
        Me.Barcode.CaptionTopAlignment = System.Drawing.StringAlignment.Center
        Me.Barcode.CaptionTopColor = System.Drawing.Color.Black
        Me.Barcode.CaptionTopSpace = CType(0.1!, Single)
        Me.Barcode.DataToEncode = "BarcodeVendor.example PDF417 Control"
        Me.Barcode.DoPaint = True
        Me.Barcode.FitControlToBarcode = True
        Me.Barcode.LeftMarginCM = CType(0.2!, Single)
        Me.Barcode.Location = New System.Drawing.Point(200, 408)
        Me.Barcode.MacroPDFEnable = False
        Me.Barcode.MacroPDFFileID = 0
        Me.Barcode.MacroPDFLastSegment = False
        Me.Barcode.MacroPDFSegmentIndex = 0
        Me.Barcode.Name = "Barcode"
        Me.Barcode.OneBitPerPixelImage = False
        Me.Barcode.PDFColumns = 3
        Me.Barcode.PDFErrorCorrectionLevel = 2
        Me.Barcode.PDFMode = IDAutomation.Windows.Forms.PDF417Barcode.PDF417Modes.TextMode
        Me.Barcode.PDFRows = 0
        Me.Barcode.Resolution = IDAutomation.Windows.Forms.PDF417Barcode.Resolutions.DotsPerInch
        Me.Barcode.ResolutionCustomDPI = CType(96.0!, Single)
        Me.Barcode.ResolutionPrinterToUse = ""
        Me.Barcode.RotationAngle = IDAutomation.Windows.Forms.PDF417Barcode.RotationAngles.Degrees000
        Me.Barcode.Size = New System.Drawing.Size(136, 52)
        Me.Barcode.TabIndex = 44
        Me.Barcode.TopMarginCM = CType(0.2!, Single)
        Me.Barcode.Truncated = False
        Me.Barcode.Visible = False
        Me.Barcode.XDimensionCM = CType(0.0299!, Single)
        Me.Barcode.XDimensionMILS = CType(11.8!, Single)
        Me.Barcode.XtoYRatio = 3
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(608, 518)
        Me.Controls.Add(Me.Barcode)
        Me.Controls.Add(Me.DemoText)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.DemoLinkLabel)
        Me.Controls.Add(Me.PicBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnPrintImage)
        Me.Controls.Add(Me.btnCopy2Clip)
        Me.Controls.Add(Me.btnGenerateImageFile)
        Me.Controls.Add(Me.pboIDAutomation)
        Me.Controls.Add(Me.btnHelp)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "BarcodeVendor.example PDF417 Barcode Image Generator Version"
        Me.TabControl1.ResumeLayout(False)
        Me.tabBarcodeProps.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabMacroPDF.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.tabImageProps.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.tabCaptionProps.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
