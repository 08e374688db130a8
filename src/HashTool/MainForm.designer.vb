Namespace HashTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.tabAbout = New System.Windows.Forms.TabPage()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblProgramInfo = New System.Windows.Forms.Label()
        Me.lnkWebsite = New System.Windows.Forms.LinkLabel()
        Me.tabEmail = New System.Windows.Forms.TabPage()
        Me.pnlEmailInputCase = New System.Windows.Forms.Panel()
        Me.rbEmailInputIgnore = New System.Windows.Forms.RadioButton()
        Me.rbEmailInputUpperCase = New System.Windows.Forms.RadioButton()
        Me.rbEmailInputLowerCase = New System.Windows.Forms.RadioButton()
        Me.lblConvertInputEmailCase = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.pnlOutputEmailCase = New System.Windows.Forms.Panel()
        Me.rbEmailOutputUpperCase = New System.Windows.Forms.RadioButton()
        Me.rbEmailOutputLowerCase = New System.Windows.Forms.RadioButton()
        Me.pnlEmailType = New System.Windows.Forms.Panel()
        Me.rbEmailSHA512 = New System.Windows.Forms.RadioButton()
        Me.rbEmailSHA1 = New System.Windows.Forms.RadioButton()
        Me.rbEmailMD5 = New System.Windows.Forms.RadioButton()
        Me.rbEmailSHA384 = New System.Windows.Forms.RadioButton()
        Me.rbEmailSHA256 = New System.Windows.Forms.RadioButton()
        Me.lblEmailType = New System.Windows.Forms.Label()
        Me.lblOutputEmailCase = New System.Windows.Forms.Label()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.btnGenerateHash = New System.Windows.Forms.Button()
        Me.btnBrowseFolder = New System.Windows.Forms.Button()
        Me.tabText = New System.Windows.Forms.TabPage()
        Me.grpEnterText = New System.Windows.Forms.GroupBox()
        Me.pnlInputTextCase = New System.Windows.Forms.Panel()
        Me.rbTextInputIgnore = New System.Windows.Forms.RadioButton()
        Me.rbTextInputUpperCase = New System.Windows.Forms.RadioButton()
        Me.rbTextInputLowerCase = New System.Windows.Forms.RadioButton()
        Me.lblConvertInputTextCase = New System.Windows.Forms.Label()
        Me.pnlOutputTextCase = New System.Windows.Forms.Panel()
        Me.rbTextOutputUpperCase = New System.Windows.Forms.RadioButton()
        Me.rbTextOutputLowerCase = New System.Windows.Forms.RadioButton()
        Me.pnlTextType = New System.Windows.Forms.Panel()
        Me.rbTextSHA512 = New System.Windows.Forms.RadioButton()
        Me.rbTextSHA1 = New System.Windows.Forms.RadioButton()
        Me.rbTextMD5 = New System.Windows.Forms.RadioButton()
        Me.rbTextSHA384 = New System.Windows.Forms.RadioButton()
        Me.rbTextSHA256 = New System.Windows.Forms.RadioButton()
        Me.lblTextType = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblOutputTextCase = New System.Windows.Forms.Label()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.lblTextHash = New System.Windows.Forms.Label()
        Me.txtHash = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.tabCheckOutProVersion = New System.Windows.Forms.TabPage()
        Me.lnkProVersion = New System.Windows.Forms.LinkLabel()
        Me.lblProVersion = New System.Windows.Forms.Label()
        Me.tabAbout.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEmail.SuspendLayout()
        Me.pnlEmailInputCase.SuspendLayout()
        Me.pnlOutputEmailCase.SuspendLayout()
        Me.pnlEmailType.SuspendLayout()
        Me.tabText.SuspendLayout()
        Me.grpEnterText.SuspendLayout()
        Me.pnlInputTextCase.SuspendLayout()
        Me.pnlOutputTextCase.SuspendLayout()
        Me.pnlTextType.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.tabCheckOutProVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabAbout
        '
        Me.tabAbout.BackColor = System.Drawing.SystemColors.Control
        Me.tabAbout.Controls.Add(Me.picLogo)
        Me.tabAbout.Controls.Add(Me.lblProgramInfo)
        Me.tabAbout.Controls.Add(Me.lnkWebsite)
        Me.tabAbout.Location = New System.Drawing.Point(4, 22)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAbout.Size = New System.Drawing.Size(717, 345)
        Me.tabAbout.TabIndex = 2
        Me.tabAbout.Text = "About"
        '
        'picLogo
        '
        Me.picLogo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(179, 123)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(60, 60)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogo.TabIndex = 2
        Me.picLogo.TabStop = False
        '
        'lblProgramInfo
        '
        Me.lblProgramInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProgramInfo.AutoSize = True
        Me.lblProgramInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramInfo.Location = New System.Drawing.Point(275, 123)
        Me.lblProgramInfo.Name = "lblProgramInfo"
        Me.lblProgramInfo.Size = New System.Drawing.Size(247, 34)
        Me.lblProgramInfo.TabIndex = 48
        Me.lblProgramInfo.Text = "Super Hash Generator (Free Edition)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 1.1.1.0  (Released: Jan 27, 2013)"
        '
        'lnkWebsite
        '
        Me.lnkWebsite.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lnkWebsite.AutoSize = True
        Me.lnkWebsite.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWebsite.Location = New System.Drawing.Point(275, 166)
        Me.lnkWebsite.Name = "lnkWebsite"
        Me.lnkWebsite.Size = New System.Drawing.Size(204, 17)
        Me.lnkWebsite.TabIndex = 49
        Me.lnkWebsite.TabStop = True
        Me.lnkWebsite.Text = "http://www.belvolin.com"
        '
        'tabEmail
        '
        Me.tabEmail.BackColor = System.Drawing.SystemColors.Control
        Me.tabEmail.Controls.Add(Me.pnlEmailInputCase)
        Me.tabEmail.Controls.Add(Me.lblConvertInputEmailCase)
        Me.tabEmail.Controls.Add(Me.lblHelp)
        Me.tabEmail.Controls.Add(Me.pnlOutputEmailCase)
        Me.tabEmail.Controls.Add(Me.pnlEmailType)
        Me.tabEmail.Controls.Add(Me.lblEmailType)
        Me.tabEmail.Controls.Add(Me.lblOutputEmailCase)
        Me.tabEmail.Controls.Add(Me.lblTotalRecords)
        Me.tabEmail.Controls.Add(Me.lblTotal)
        Me.tabEmail.Controls.Add(Me.lblFile)
        Me.tabEmail.Controls.Add(Me.txtFile)
        Me.tabEmail.Controls.Add(Me.btnGenerateHash)
        Me.tabEmail.Controls.Add(Me.btnBrowseFolder)
        Me.tabEmail.Location = New System.Drawing.Point(4, 22)
        Me.tabEmail.Name = "tabEmail"
        Me.tabEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEmail.Size = New System.Drawing.Size(717, 345)
        Me.tabEmail.TabIndex = 1
        Me.tabEmail.Text = "Emails"
        '
        'pnlEmailInputCase
        '
        Me.pnlEmailInputCase.Controls.Add(Me.rbEmailInputIgnore)
        Me.pnlEmailInputCase.Controls.Add(Me.rbEmailInputUpperCase)
        Me.pnlEmailInputCase.Controls.Add(Me.rbEmailInputLowerCase)
        Me.pnlEmailInputCase.Location = New System.Drawing.Point(88, 174)
        Me.pnlEmailInputCase.Name = "pnlEmailInputCase"
        Me.pnlEmailInputCase.Size = New System.Drawing.Size(255, 25)
        Me.pnlEmailInputCase.TabIndex = 13
        '
        'rbEmailInputIgnore
        '
        Me.rbEmailInputIgnore.AutoSize = True
        Me.rbEmailInputIgnore.Checked = True
        Me.rbEmailInputIgnore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailInputIgnore.ForeColor = System.Drawing.Color.Black
        Me.rbEmailInputIgnore.Location = New System.Drawing.Point(3, 4)
        Me.rbEmailInputIgnore.Name = "rbEmailInputIgnore"
        Me.rbEmailInputIgnore.Size = New System.Drawing.Size(61, 17)
        Me.rbEmailInputIgnore.TabIndex = 14
        Me.rbEmailInputIgnore.TabStop = True
        Me.rbEmailInputIgnore.Text = "Ignore"
        Me.rbEmailInputIgnore.UseVisualStyleBackColor = True
        '
        'rbEmailInputUpperCase
        '
        Me.rbEmailInputUpperCase.AutoSize = True
        Me.rbEmailInputUpperCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailInputUpperCase.ForeColor = System.Drawing.Color.Black
        Me.rbEmailInputUpperCase.Location = New System.Drawing.Point(154, 4)
        Me.rbEmailInputUpperCase.Name = "rbEmailInputUpperCase"
        Me.rbEmailInputUpperCase.Size = New System.Drawing.Size(99, 17)
        Me.rbEmailInputUpperCase.TabIndex = 16
        Me.rbEmailInputUpperCase.Text = "Uppercase"
        Me.rbEmailInputUpperCase.UseVisualStyleBackColor = True
        '
        'rbEmailInputLowerCase
        '
        Me.rbEmailInputLowerCase.AutoSize = True
        Me.rbEmailInputLowerCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailInputLowerCase.ForeColor = System.Drawing.Color.Black
        Me.rbEmailInputLowerCase.Location = New System.Drawing.Point(70, 4)
        Me.rbEmailInputLowerCase.Name = "rbEmailInputLowerCase"
        Me.rbEmailInputLowerCase.Size = New System.Drawing.Size(82, 17)
        Me.rbEmailInputLowerCase.TabIndex = 15
        Me.rbEmailInputLowerCase.Text = "Lowercase"
        Me.rbEmailInputLowerCase.UseVisualStyleBackColor = True
        '
        'lblConvertInputEmailCase
        '
        Me.lblConvertInputEmailCase.AutoSize = True
        Me.lblConvertInputEmailCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertInputEmailCase.ForeColor = System.Drawing.Color.DarkRed
        Me.lblConvertInputEmailCase.Location = New System.Drawing.Point(12, 174)
        Me.lblConvertInputEmailCase.Name = "lblConvertInputEmailCase"
        Me.lblConvertInputEmailCase.Size = New System.Drawing.Size(72, 26)
        Me.lblConvertInputEmailCase.TabIndex = 12
        Me.lblConvertInputEmailCase.Text = "Convert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inputs to:"
        '
        'lblHelp
        '
        Me.lblHelp.AutoSize = True
        Me.lblHelp.Font = New System.Drawing.Font("Verdana", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHelp.Location = New System.Drawing.Point(166, 14)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(379, 66)
        Me.lblHelp.TabIndex = 1
        Me.lblHelp.Text = "-For batch size files you can drag-drop a file onto this form as an alternative t" & _
    "o clicking the 'Select File' button (Yes, csv files can be of this batch type)."
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOutputEmailCase
        '
        Me.pnlOutputEmailCase.Controls.Add(Me.rbEmailOutputUpperCase)
        Me.pnlOutputEmailCase.Controls.Add(Me.rbEmailOutputLowerCase)
        Me.pnlOutputEmailCase.Location = New System.Drawing.Point(88, 214)
        Me.pnlOutputEmailCase.Name = "pnlOutputEmailCase"
        Me.pnlOutputEmailCase.Size = New System.Drawing.Size(188, 25)
        Me.pnlOutputEmailCase.TabIndex = 18
        '
        'rbEmailOutputUpperCase
        '
        Me.rbEmailOutputUpperCase.AutoSize = True
        Me.rbEmailOutputUpperCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailOutputUpperCase.ForeColor = System.Drawing.Color.Black
        Me.rbEmailOutputUpperCase.Location = New System.Drawing.Point(88, 4)
        Me.rbEmailOutputUpperCase.Name = "rbEmailOutputUpperCase"
        Me.rbEmailOutputUpperCase.Size = New System.Drawing.Size(99, 17)
        Me.rbEmailOutputUpperCase.TabIndex = 20
        Me.rbEmailOutputUpperCase.Text = "Uppercase"
        Me.rbEmailOutputUpperCase.UseVisualStyleBackColor = True
        '
        'rbEmailOutputLowerCase
        '
        Me.rbEmailOutputLowerCase.AutoSize = True
        Me.rbEmailOutputLowerCase.Checked = True
        Me.rbEmailOutputLowerCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailOutputLowerCase.ForeColor = System.Drawing.Color.Black
        Me.rbEmailOutputLowerCase.Location = New System.Drawing.Point(3, 4)
        Me.rbEmailOutputLowerCase.Name = "rbEmailOutputLowerCase"
        Me.rbEmailOutputLowerCase.Size = New System.Drawing.Size(82, 17)
        Me.rbEmailOutputLowerCase.TabIndex = 19
        Me.rbEmailOutputLowerCase.TabStop = True
        Me.rbEmailOutputLowerCase.Text = "Lowercase"
        Me.rbEmailOutputLowerCase.UseVisualStyleBackColor = True
        '
        'pnlEmailType
        '
        Me.pnlEmailType.Controls.Add(Me.rbEmailSHA512)
        Me.pnlEmailType.Controls.Add(Me.rbEmailSHA1)
        Me.pnlEmailType.Controls.Add(Me.rbEmailMD5)
        Me.pnlEmailType.Controls.Add(Me.rbEmailSHA384)
        Me.pnlEmailType.Controls.Add(Me.rbEmailSHA256)
        Me.pnlEmailType.Location = New System.Drawing.Point(88, 134)
        Me.pnlEmailType.Name = "pnlEmailType"
        Me.pnlEmailType.Size = New System.Drawing.Size(368, 25)
        Me.pnlEmailType.TabIndex = 6
        '
        'rbEmailSHA512
        '
        Me.rbEmailSHA512.AutoSize = True
        Me.rbEmailSHA512.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailSHA512.ForeColor = System.Drawing.Color.Black
        Me.rbEmailSHA512.Location = New System.Drawing.Point(289, 4)
        Me.rbEmailSHA512.Name = "rbEmailSHA512"
        Me.rbEmailSHA512.Size = New System.Drawing.Size(75, 17)
        Me.rbEmailSHA512.TabIndex = 11
        Me.rbEmailSHA512.Text = "SHA-512"
        Me.rbEmailSHA512.UseVisualStyleBackColor = True
        '
        'rbEmailSHA1
        '
        Me.rbEmailSHA1.AutoSize = True
        Me.rbEmailSHA1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailSHA1.ForeColor = System.Drawing.Color.Black
        Me.rbEmailSHA1.Location = New System.Drawing.Point(60, 4)
        Me.rbEmailSHA1.Name = "rbEmailSHA1"
        Me.rbEmailSHA1.Size = New System.Drawing.Size(61, 17)
        Me.rbEmailSHA1.TabIndex = 8
        Me.rbEmailSHA1.Text = "SHA-1"
        Me.rbEmailSHA1.UseVisualStyleBackColor = True
        '
        'rbEmailMD5
        '
        Me.rbEmailMD5.AutoSize = True
        Me.rbEmailMD5.Checked = True
        Me.rbEmailMD5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailMD5.ForeColor = System.Drawing.Color.Black
        Me.rbEmailMD5.Location = New System.Drawing.Point(3, 4)
        Me.rbEmailMD5.Name = "rbEmailMD5"
        Me.rbEmailMD5.Size = New System.Drawing.Size(51, 17)
        Me.rbEmailMD5.TabIndex = 7
        Me.rbEmailMD5.TabStop = True
        Me.rbEmailMD5.Text = "MD5"
        Me.rbEmailMD5.UseVisualStyleBackColor = True
        '
        'rbEmailSHA384
        '
        Me.rbEmailSHA384.AutoSize = True
        Me.rbEmailSHA384.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailSHA384.ForeColor = System.Drawing.Color.Black
        Me.rbEmailSHA384.Location = New System.Drawing.Point(208, 4)
        Me.rbEmailSHA384.Name = "rbEmailSHA384"
        Me.rbEmailSHA384.Size = New System.Drawing.Size(75, 17)
        Me.rbEmailSHA384.TabIndex = 10
        Me.rbEmailSHA384.Text = "SHA-384"
        Me.rbEmailSHA384.UseVisualStyleBackColor = True
        '
        'rbEmailSHA256
        '
        Me.rbEmailSHA256.AutoSize = True
        Me.rbEmailSHA256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEmailSHA256.ForeColor = System.Drawing.Color.Black
        Me.rbEmailSHA256.Location = New System.Drawing.Point(127, 4)
        Me.rbEmailSHA256.Name = "rbEmailSHA256"
        Me.rbEmailSHA256.Size = New System.Drawing.Size(75, 17)
        Me.rbEmailSHA256.TabIndex = 9
        Me.rbEmailSHA256.Text = "SHA-256"
        Me.rbEmailSHA256.UseVisualStyleBackColor = True
        '
        'lblEmailType
        '
        Me.lblEmailType.AutoSize = True
        Me.lblEmailType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailType.ForeColor = System.Drawing.Color.DarkRed
        Me.lblEmailType.Location = New System.Drawing.Point(45, 140)
        Me.lblEmailType.Name = "lblEmailType"
        Me.lblEmailType.Size = New System.Drawing.Size(39, 13)
        Me.lblEmailType.TabIndex = 5
        Me.lblEmailType.Text = "Type:"
        '
        'lblOutputEmailCase
        '
        Me.lblOutputEmailCase.AutoSize = True
        Me.lblOutputEmailCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputEmailCase.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutputEmailCase.Location = New System.Drawing.Point(3, 218)
        Me.lblOutputEmailCase.Name = "lblOutputEmailCase"
        Me.lblOutputEmailCase.Size = New System.Drawing.Size(81, 13)
        Me.lblOutputEmailCase.TabIndex = 17
        Me.lblOutputEmailCase.Text = "Output Case:"
        '
        'lblTotalRecords
        '
        Me.lblTotalRecords.AutoSize = True
        Me.lblTotalRecords.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.Location = New System.Drawing.Point(88, 254)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(54, 13)
        Me.lblTotalRecords.TabIndex = 22
        Me.lblTotalRecords.Text = "Unknown"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTotal.Location = New System.Drawing.Point(44, 254)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 13)
        Me.lblTotal.TabIndex = 21
        Me.lblTotal.Text = "Total:"
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFile.ForeColor = System.Drawing.Color.DarkRed
        Me.lblFile.Location = New System.Drawing.Point(53, 99)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(31, 13)
        Me.lblFile.TabIndex = 2
        Me.lblFile.Text = "File:"
        '
        'txtFile
        '
        Me.txtFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFile.ForeColor = System.Drawing.Color.Black
        Me.txtFile.Location = New System.Drawing.Point(90, 96)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.ReadOnly = True
        Me.txtFile.Size = New System.Drawing.Size(525, 20)
        Me.txtFile.TabIndex = 3
        '
        'btnGenerateHash
        '
        Me.btnGenerateHash.Enabled = False
        Me.btnGenerateHash.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerateHash.ForeColor = System.Drawing.Color.Black
        Me.btnGenerateHash.Location = New System.Drawing.Point(282, 288)
        Me.btnGenerateHash.Name = "btnGenerateHash"
        Me.btnGenerateHash.Size = New System.Drawing.Size(154, 45)
        Me.btnGenerateHash.TabIndex = 23
        Me.btnGenerateHash.Text = "Generate Hash"
        Me.btnGenerateHash.UseVisualStyleBackColor = True
        '
        'btnBrowseFolder
        '
        Me.btnBrowseFolder.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseFolder.ForeColor = System.Drawing.Color.Black
        Me.btnBrowseFolder.Location = New System.Drawing.Point(621, 94)
        Me.btnBrowseFolder.Name = "btnBrowseFolder"
        Me.btnBrowseFolder.Size = New System.Drawing.Size(88, 23)
        Me.btnBrowseFolder.TabIndex = 4
        Me.btnBrowseFolder.Text = "Select File"
        Me.btnBrowseFolder.UseVisualStyleBackColor = True
        '
        'tabText
        '
        Me.tabText.BackColor = System.Drawing.SystemColors.Control
        Me.tabText.Controls.Add(Me.grpEnterText)
        Me.tabText.Location = New System.Drawing.Point(4, 22)
        Me.tabText.Name = "tabText"
        Me.tabText.Padding = New System.Windows.Forms.Padding(3)
        Me.tabText.Size = New System.Drawing.Size(717, 345)
        Me.tabText.TabIndex = 0
        Me.tabText.Text = "Text"
        '
        'grpEnterText
        '
        Me.grpEnterText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpEnterText.Controls.Add(Me.pnlInputTextCase)
        Me.grpEnterText.Controls.Add(Me.lblConvertInputTextCase)
        Me.grpEnterText.Controls.Add(Me.pnlOutputTextCase)
        Me.grpEnterText.Controls.Add(Me.pnlTextType)
        Me.grpEnterText.Controls.Add(Me.lblTextType)
        Me.grpEnterText.Controls.Add(Me.btnClear)
        Me.grpEnterText.Controls.Add(Me.lblOutputTextCase)
        Me.grpEnterText.Controls.Add(Me.btnCopy)
        Me.grpEnterText.Controls.Add(Me.lblTextHash)
        Me.grpEnterText.Controls.Add(Me.txtHash)
        Me.grpEnterText.Controls.Add(Me.txtInput)
        Me.grpEnterText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEnterText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpEnterText.Location = New System.Drawing.Point(10, 10)
        Me.grpEnterText.Name = "grpEnterText"
        Me.grpEnterText.Size = New System.Drawing.Size(701, 327)
        Me.grpEnterText.TabIndex = 25
        Me.grpEnterText.TabStop = False
        Me.grpEnterText.Text = "Enter text:"
        '
        'pnlInputTextCase
        '
        Me.pnlInputTextCase.Controls.Add(Me.rbTextInputIgnore)
        Me.pnlInputTextCase.Controls.Add(Me.rbTextInputUpperCase)
        Me.pnlInputTextCase.Controls.Add(Me.rbTextInputLowerCase)
        Me.pnlInputTextCase.Location = New System.Drawing.Point(84, 214)
        Me.pnlInputTextCase.Name = "pnlInputTextCase"
        Me.pnlInputTextCase.Size = New System.Drawing.Size(255, 25)
        Me.pnlInputTextCase.TabIndex = 35
        '
        'rbTextInputIgnore
        '
        Me.rbTextInputIgnore.AutoSize = True
        Me.rbTextInputIgnore.Checked = True
        Me.rbTextInputIgnore.ForeColor = System.Drawing.Color.Black
        Me.rbTextInputIgnore.Location = New System.Drawing.Point(3, 4)
        Me.rbTextInputIgnore.Name = "rbTextInputIgnore"
        Me.rbTextInputIgnore.Size = New System.Drawing.Size(61, 17)
        Me.rbTextInputIgnore.TabIndex = 36
        Me.rbTextInputIgnore.TabStop = True
        Me.rbTextInputIgnore.Text = "Ignore"
        Me.rbTextInputIgnore.UseVisualStyleBackColor = True
        '
        'rbTextInputUpperCase
        '
        Me.rbTextInputUpperCase.AutoSize = True
        Me.rbTextInputUpperCase.ForeColor = System.Drawing.Color.Black
        Me.rbTextInputUpperCase.Location = New System.Drawing.Point(154, 4)
        Me.rbTextInputUpperCase.Name = "rbTextInputUpperCase"
        Me.rbTextInputUpperCase.Size = New System.Drawing.Size(99, 17)
        Me.rbTextInputUpperCase.TabIndex = 38
        Me.rbTextInputUpperCase.Text = "Uppercase"
        Me.rbTextInputUpperCase.UseVisualStyleBackColor = True
        '
        'rbTextInputLowerCase
        '
        Me.rbTextInputLowerCase.AutoSize = True
        Me.rbTextInputLowerCase.ForeColor = System.Drawing.Color.Black
        Me.rbTextInputLowerCase.Location = New System.Drawing.Point(70, 4)
        Me.rbTextInputLowerCase.Name = "rbTextInputLowerCase"
        Me.rbTextInputLowerCase.Size = New System.Drawing.Size(82, 17)
        Me.rbTextInputLowerCase.TabIndex = 37
        Me.rbTextInputLowerCase.Text = "Lowercase"
        Me.rbTextInputLowerCase.UseVisualStyleBackColor = True
        '
        'lblConvertInputTextCase
        '
        Me.lblConvertInputTextCase.AutoSize = True
        Me.lblConvertInputTextCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertInputTextCase.ForeColor = System.Drawing.Color.DarkRed
        Me.lblConvertInputTextCase.Location = New System.Drawing.Point(10, 217)
        Me.lblConvertInputTextCase.Name = "lblConvertInputTextCase"
        Me.lblConvertInputTextCase.Size = New System.Drawing.Size(72, 26)
        Me.lblConvertInputTextCase.TabIndex = 34
        Me.lblConvertInputTextCase.Text = "Convert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inputs to:"
        '
        'pnlOutputTextCase
        '
        Me.pnlOutputTextCase.Controls.Add(Me.rbTextOutputUpperCase)
        Me.pnlOutputTextCase.Controls.Add(Me.rbTextOutputLowerCase)
        Me.pnlOutputTextCase.Location = New System.Drawing.Point(84, 244)
        Me.pnlOutputTextCase.Name = "pnlOutputTextCase"
        Me.pnlOutputTextCase.Size = New System.Drawing.Size(188, 25)
        Me.pnlOutputTextCase.TabIndex = 40
        '
        'rbTextOutputUpperCase
        '
        Me.rbTextOutputUpperCase.AutoSize = True
        Me.rbTextOutputUpperCase.ForeColor = System.Drawing.Color.Black
        Me.rbTextOutputUpperCase.Location = New System.Drawing.Point(88, 4)
        Me.rbTextOutputUpperCase.Name = "rbTextOutputUpperCase"
        Me.rbTextOutputUpperCase.Size = New System.Drawing.Size(99, 17)
        Me.rbTextOutputUpperCase.TabIndex = 42
        Me.rbTextOutputUpperCase.Text = "Uppercase"
        Me.rbTextOutputUpperCase.UseVisualStyleBackColor = True
        '
        'rbTextOutputLowerCase
        '
        Me.rbTextOutputLowerCase.AutoSize = True
        Me.rbTextOutputLowerCase.Checked = True
        Me.rbTextOutputLowerCase.ForeColor = System.Drawing.Color.Black
        Me.rbTextOutputLowerCase.Location = New System.Drawing.Point(3, 4)
        Me.rbTextOutputLowerCase.Name = "rbTextOutputLowerCase"
        Me.rbTextOutputLowerCase.Size = New System.Drawing.Size(82, 17)
        Me.rbTextOutputLowerCase.TabIndex = 41
        Me.rbTextOutputLowerCase.TabStop = True
        Me.rbTextOutputLowerCase.Text = "Lowercase"
        Me.rbTextOutputLowerCase.UseVisualStyleBackColor = True
        '
        'pnlTextType
        '
        Me.pnlTextType.Controls.Add(Me.rbTextSHA512)
        Me.pnlTextType.Controls.Add(Me.rbTextSHA1)
        Me.pnlTextType.Controls.Add(Me.rbTextMD5)
        Me.pnlTextType.Controls.Add(Me.rbTextSHA384)
        Me.pnlTextType.Controls.Add(Me.rbTextSHA256)
        Me.pnlTextType.Location = New System.Drawing.Point(84, 184)
        Me.pnlTextType.Name = "pnlTextType"
        Me.pnlTextType.Size = New System.Drawing.Size(368, 25)
        Me.pnlTextType.TabIndex = 28
        '
        'rbTextSHA512
        '
        Me.rbTextSHA512.AutoSize = True
        Me.rbTextSHA512.ForeColor = System.Drawing.Color.Black
        Me.rbTextSHA512.Location = New System.Drawing.Point(289, 4)
        Me.rbTextSHA512.Name = "rbTextSHA512"
        Me.rbTextSHA512.Size = New System.Drawing.Size(75, 17)
        Me.rbTextSHA512.TabIndex = 33
        Me.rbTextSHA512.Text = "SHA-512"
        Me.rbTextSHA512.UseVisualStyleBackColor = True
        '
        'rbTextSHA1
        '
        Me.rbTextSHA1.AutoSize = True
        Me.rbTextSHA1.ForeColor = System.Drawing.Color.Black
        Me.rbTextSHA1.Location = New System.Drawing.Point(60, 4)
        Me.rbTextSHA1.Name = "rbTextSHA1"
        Me.rbTextSHA1.Size = New System.Drawing.Size(61, 17)
        Me.rbTextSHA1.TabIndex = 30
        Me.rbTextSHA1.Text = "SHA-1"
        Me.rbTextSHA1.UseVisualStyleBackColor = True
        '
        'rbTextMD5
        '
        Me.rbTextMD5.AutoSize = True
        Me.rbTextMD5.Checked = True
        Me.rbTextMD5.ForeColor = System.Drawing.Color.Black
        Me.rbTextMD5.Location = New System.Drawing.Point(3, 4)
        Me.rbTextMD5.Name = "rbTextMD5"
        Me.rbTextMD5.Size = New System.Drawing.Size(51, 17)
        Me.rbTextMD5.TabIndex = 29
        Me.rbTextMD5.TabStop = True
        Me.rbTextMD5.Text = "MD5"
        Me.rbTextMD5.UseVisualStyleBackColor = True
        '
        'rbTextSHA384
        '
        Me.rbTextSHA384.AutoSize = True
        Me.rbTextSHA384.ForeColor = System.Drawing.Color.Black
        Me.rbTextSHA384.Location = New System.Drawing.Point(208, 4)
        Me.rbTextSHA384.Name = "rbTextSHA384"
        Me.rbTextSHA384.Size = New System.Drawing.Size(75, 17)
        Me.rbTextSHA384.TabIndex = 32
        Me.rbTextSHA384.Text = "SHA-384"
        Me.rbTextSHA384.UseVisualStyleBackColor = True
        '
        'rbTextSHA256
        '
        Me.rbTextSHA256.AutoSize = True
        Me.rbTextSHA256.ForeColor = System.Drawing.Color.Black
        Me.rbTextSHA256.Location = New System.Drawing.Point(127, 4)
        Me.rbTextSHA256.Name = "rbTextSHA256"
        Me.rbTextSHA256.Size = New System.Drawing.Size(75, 17)
        Me.rbTextSHA256.TabIndex = 31
        Me.rbTextSHA256.Text = "SHA-256"
        Me.rbTextSHA256.UseVisualStyleBackColor = True
        '
        'lblTextType
        '
        Me.lblTextType.AutoSize = True
        Me.lblTextType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextType.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTextType.Location = New System.Drawing.Point(43, 190)
        Me.lblTextType.Name = "lblTextType"
        Me.lblTextType.Size = New System.Drawing.Size(39, 13)
        Me.lblTextType.TabIndex = 27
        Me.lblTextType.Text = "Type:"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.Black
        Me.btnClear.Location = New System.Drawing.Point(514, 298)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 23)
        Me.btnClear.TabIndex = 45
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblOutputTextCase
        '
        Me.lblOutputTextCase.AutoSize = True
        Me.lblOutputTextCase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputTextCase.ForeColor = System.Drawing.Color.DarkRed
        Me.lblOutputTextCase.Location = New System.Drawing.Point(1, 250)
        Me.lblOutputTextCase.Name = "lblOutputTextCase"
        Me.lblOutputTextCase.Size = New System.Drawing.Size(81, 13)
        Me.lblOutputTextCase.TabIndex = 39
        Me.lblOutputTextCase.Text = "Output Case:"
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.ForeColor = System.Drawing.Color.Black
        Me.btnCopy.Location = New System.Drawing.Point(607, 298)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(88, 23)
        Me.btnCopy.TabIndex = 46
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'lblTextHash
        '
        Me.lblTextHash.AutoSize = True
        Me.lblTextHash.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextHash.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTextHash.Location = New System.Drawing.Point(41, 279)
        Me.lblTextHash.Name = "lblTextHash"
        Me.lblTextHash.Size = New System.Drawing.Size(40, 13)
        Me.lblTextHash.TabIndex = 43
        Me.lblTextHash.Text = "Hash:"
        '
        'txtHash
        '
        Me.txtHash.ForeColor = System.Drawing.Color.Black
        Me.txtHash.Location = New System.Drawing.Point(86, 274)
        Me.txtHash.Name = "txtHash"
        Me.txtHash.ReadOnly = True
        Me.txtHash.Size = New System.Drawing.Size(609, 20)
        Me.txtHash.TabIndex = 44
        '
        'txtInput
        '
        Me.txtInput.ForeColor = System.Drawing.Color.Black
        Me.txtInput.Location = New System.Drawing.Point(6, 19)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInput.Size = New System.Drawing.Size(689, 160)
        Me.txtInput.TabIndex = 26
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.tabEmail)
        Me.TabControl.Controls.Add(Me.tabText)
        Me.TabControl.Controls.Add(Me.tabAbout)
        Me.TabControl.Controls.Add(Me.tabCheckOutProVersion)
        Me.TabControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(6, 11)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(725, 371)
        Me.TabControl.TabIndex = 50
        '
        'tabCheckOutProVersion
        '
        Me.tabCheckOutProVersion.BackColor = System.Drawing.SystemColors.Control
        Me.tabCheckOutProVersion.Controls.Add(Me.lnkProVersion)
        Me.tabCheckOutProVersion.Controls.Add(Me.lblProVersion)
        Me.tabCheckOutProVersion.Location = New System.Drawing.Point(4, 22)
        Me.tabCheckOutProVersion.Name = "tabCheckOutProVersion"
        Me.tabCheckOutProVersion.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCheckOutProVersion.Size = New System.Drawing.Size(717, 345)
        Me.tabCheckOutProVersion.TabIndex = 3
        Me.tabCheckOutProVersion.Text = "Looking for more?"
        '
        'lnkProVersion
        '
        Me.lnkProVersion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lnkProVersion.AutoSize = True
        Me.lnkProVersion.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkProVersion.Location = New System.Drawing.Point(188, 145)
        Me.lnkProVersion.Name = "lnkProVersion"
        Me.lnkProVersion.Size = New System.Drawing.Size(444, 20)
        Me.lnkProVersion.TabIndex = 50
        Me.lnkProVersion.TabStop = True
        Me.lnkProVersion.Text = "Super Hash Generator (Full Version) can handle files up to 2 GB!"
        '
        'lblProVersion
        '
        Me.lblProVersion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProVersion.AutoSize = True
        Me.lblProVersion.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProVersion.Location = New System.Drawing.Point(84, 145)
        Me.lblProVersion.Name = "lblProVersion"
        Me.lblProVersion.Size = New System.Drawing.Size(107, 20)
        Me.lblProVersion.TabIndex = 49
        Me.lblProVersion.Text = "Good News:"
        '
        'frmMain
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 382)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Super Hash Generator (Free Edition)"
        Me.tabAbout.ResumeLayout(False)
        Me.tabAbout.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEmail.ResumeLayout(False)
        Me.tabEmail.PerformLayout()
        Me.pnlEmailInputCase.ResumeLayout(False)
        Me.pnlEmailInputCase.PerformLayout()
        Me.pnlOutputEmailCase.ResumeLayout(False)
        Me.pnlOutputEmailCase.PerformLayout()
        Me.pnlEmailType.ResumeLayout(False)
        Me.pnlEmailType.PerformLayout()
        Me.tabText.ResumeLayout(False)
        Me.grpEnterText.ResumeLayout(False)
        Me.grpEnterText.PerformLayout()
        Me.pnlInputTextCase.ResumeLayout(False)
        Me.pnlInputTextCase.PerformLayout()
        Me.pnlOutputTextCase.ResumeLayout(False)
        Me.pnlOutputTextCase.PerformLayout()
        Me.pnlTextType.ResumeLayout(False)
        Me.pnlTextType.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.tabCheckOutProVersion.ResumeLayout(False)
        Me.tabCheckOutProVersion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabAbout As System.Windows.Forms.TabPage
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgramInfo As System.Windows.Forms.Label
    Friend WithEvents lnkWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents tabEmail As System.Windows.Forms.TabPage
    Friend WithEvents lblTotalRecords As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents btnGenerateHash As System.Windows.Forms.Button
    Friend WithEvents btnBrowseFolder As System.Windows.Forms.Button
    Friend WithEvents tabText As System.Windows.Forms.TabPage
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents grpEnterText As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents lblTextHash As System.Windows.Forms.Label
    Friend WithEvents txtHash As System.Windows.Forms.TextBox
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents rbTextMD5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextOutputUpperCase As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextSHA512 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextSHA384 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextSHA256 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextSHA1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblOutputTextCase As System.Windows.Forms.Label
    Friend WithEvents rbTextOutputLowerCase As System.Windows.Forms.RadioButton
    Friend WithEvents pnlOutputTextCase As System.Windows.Forms.Panel
    Friend WithEvents pnlTextType As System.Windows.Forms.Panel
    Friend WithEvents lblTextType As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents pnlOutputEmailCase As System.Windows.Forms.Panel
    Friend WithEvents rbEmailOutputUpperCase As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailOutputLowerCase As System.Windows.Forms.RadioButton
    Friend WithEvents pnlEmailType As System.Windows.Forms.Panel
    Friend WithEvents rbEmailSHA512 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailSHA1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailMD5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailSHA384 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailSHA256 As System.Windows.Forms.RadioButton
    Friend WithEvents lblEmailType As System.Windows.Forms.Label
    Friend WithEvents lblOutputEmailCase As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents pnlInputTextCase As System.Windows.Forms.Panel
    Friend WithEvents rbTextInputUpperCase As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextInputLowerCase As System.Windows.Forms.RadioButton
    Friend WithEvents lblConvertInputTextCase As System.Windows.Forms.Label
    Friend WithEvents rbTextInputIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents lblConvertInputEmailCase As System.Windows.Forms.Label
    Friend WithEvents pnlEmailInputCase As System.Windows.Forms.Panel
    Friend WithEvents rbEmailInputUpperCase As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailInputLowerCase As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmailInputIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents tabCheckOutProVersion As System.Windows.Forms.TabPage
    Friend WithEvents lnkProVersion As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProVersion As System.Windows.Forms.Label

End Class
End Namespace
