<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileEncrypter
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileEncrypter))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDestination = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRPassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.btnAction = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdoDecrypt = New System.Windows.Forms.RadioButton()
        Me.rdoEncrypt = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.gbMessage = New System.Windows.Forms.GroupBox()
        Me.lblProcessedbytes = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblFilePath = New System.Windows.Forms.Label()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.gbAbout = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblRegName = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtRegistration = New System.Windows.Forms.TextBox()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnBuy = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblInstallmentNo = New System.Windows.Forms.Label()
        Me.lblComputer = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.gbHelp = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gbRegister = New System.Windows.Forms.GroupBox()
        Me.lblRegitration = New System.Windows.Forms.Label()
        Me.pnlBuyNow = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.picReg = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbMessage.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAbout.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbHelp.SuspendLayout()
        Me.gbRegister.SuspendLayout()
        Me.pnlBuyNow.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select the New Destination Path to Store the Output File of File Encrypter"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "note.png")
        Me.ImageList1.Images.SetKeyName(1, "note_insert.png")
        Me.ImageList1.Images.SetKeyName(2, "mark_read.png")
        Me.ImageList1.Images.SetKeyName(3, "panel-stop.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "File to Encrypt :"
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSource.Location = New System.Drawing.Point(102, 43)
        Me.txtSource.MaxLength = 300
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(161, 20)
        Me.txtSource.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtSource, "Source File Path")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "File Destination :"
        '
        'txtDestination
        '
        Me.txtDestination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestination.Location = New System.Drawing.Point(102, 66)
        Me.txtDestination.MaxLength = 3000
        Me.txtDestination.Name = "txtDestination"
        Me.txtDestination.ReadOnly = True
        Me.txtDestination.Size = New System.Drawing.Size(161, 20)
        Me.txtDestination.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtDestination, "Destination File Path")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Confirm Password :"
        '
        'txtRPassword
        '
        Me.txtRPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRPassword.Location = New System.Drawing.Point(102, 116)
        Me.txtRPassword.MaxLength = 10
        Me.txtRPassword.Name = "txtRPassword"
        Me.txtRPassword.Size = New System.Drawing.Size(161, 20)
        Me.txtRPassword.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtRPassword, " Confirm Password")
        Me.txtRPassword.UseSystemPasswordChar = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Type Password :"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(102, 93)
        Me.txtPassword.MaxLength = 10
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(161, 20)
        Me.txtPassword.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtPassword, "Password")
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(265, 41)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(59, 23)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.btnBrowse, "Select Source File")
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(265, 66)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(59, 23)
        Me.btnChange.TabIndex = 5
        Me.btnChange.Text = "Change"
        Me.ToolTip1.SetToolTip(Me.btnChange, "Change Destination")
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'btnAction
        '
        Me.btnAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAction.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAction.ImageList = Me.ImageList1
        Me.btnAction.Location = New System.Drawing.Point(265, 100)
        Me.btnAction.Name = "btnAction"
        Me.btnAction.Size = New System.Drawing.Size(59, 37)
        Me.btnAction.TabIndex = 8
        Me.btnAction.Text = "Encrypt"
        Me.btnAction.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAction, "Encrypt Or Decrypt File")
        Me.btnAction.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnInfo)
        Me.GroupBox1.Controls.Add(Me.btnAction)
        Me.GroupBox1.Controls.Add(Me.btnChange)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtRPassword)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDestination)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtSource)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(329, 142)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoDecrypt)
        Me.GroupBox2.Controls.Add(Me.rdoEncrypt)
        Me.GroupBox2.Location = New System.Drawing.Point(103, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 33)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        '
        'rdoDecrypt
        '
        Me.rdoDecrypt.AutoSize = True
        Me.rdoDecrypt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoDecrypt.Location = New System.Drawing.Point(95, 9)
        Me.rdoDecrypt.Name = "rdoDecrypt"
        Me.rdoDecrypt.Size = New System.Drawing.Size(89, 19)
        Me.rdoDecrypt.TabIndex = 1
        Me.rdoDecrypt.Text = "Decrypt File"
        Me.ToolTip1.SetToolTip(Me.rdoDecrypt, "File will be Decrypted")
        Me.rdoDecrypt.UseVisualStyleBackColor = True
        '
        'rdoEncrypt
        '
        Me.rdoEncrypt.AutoSize = True
        Me.rdoEncrypt.Checked = True
        Me.rdoEncrypt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoEncrypt.Location = New System.Drawing.Point(7, 8)
        Me.rdoEncrypt.Name = "rdoEncrypt"
        Me.rdoEncrypt.Size = New System.Drawing.Size(88, 19)
        Me.rdoEncrypt.TabIndex = 1
        Me.rdoEncrypt.TabStop = True
        Me.rdoEncrypt.Text = "Encrypt File"
        Me.ToolTip1.SetToolTip(Me.rdoEncrypt, "File wll be Encrypted")
        Me.rdoEncrypt.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Select Action :"
        '
        'btnInfo
        '
        Me.btnInfo.Image = CType(resources.GetObject("btnInfo.Image"), System.Drawing.Image)
        Me.btnInfo.Location = New System.Drawing.Point(294, 12)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(29, 24)
        Me.btnInfo.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btnInfo, "About Us")
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 146)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(328, 10)
        Me.ProgressBar1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, "Status Bar")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.*"
        Me.OpenFileDialog1.InitialDirectory = "C:\"
        '
        'gbMessage
        '
        Me.gbMessage.Controls.Add(Me.lblProcessedbytes)
        Me.gbMessage.Controls.Add(Me.Label10)
        Me.gbMessage.Controls.Add(Me.Label11)
        Me.gbMessage.Controls.Add(Me.Label6)
        Me.gbMessage.Controls.Add(Me.btnOk)
        Me.gbMessage.Controls.Add(Me.lblDate)
        Me.gbMessage.Controls.Add(Me.lblFilePath)
        Me.gbMessage.Controls.Add(Me.lblFileName)
        Me.gbMessage.Controls.Add(Me.Label9)
        Me.gbMessage.Controls.Add(Me.Label8)
        Me.gbMessage.Controls.Add(Me.Label7)
        Me.gbMessage.Controls.Add(Me.PictureBox1)
        Me.gbMessage.Controls.Add(Me.lblMessage)
        Me.gbMessage.Location = New System.Drawing.Point(5, 4)
        Me.gbMessage.Name = "gbMessage"
        Me.gbMessage.Size = New System.Drawing.Size(331, 153)
        Me.gbMessage.TabIndex = 2
        Me.gbMessage.TabStop = False
        '
        'lblProcessedbytes
        '
        Me.lblProcessedbytes.AutoSize = True
        Me.lblProcessedbytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessedbytes.Location = New System.Drawing.Point(180, 94)
        Me.lblProcessedbytes.Name = "lblProcessedbytes"
        Me.lblProcessedbytes.Size = New System.Drawing.Size(64, 15)
        Me.lblProcessedbytes.TabIndex = 27
        Me.lblProcessedbytes.Text = "                   "
        Me.ToolTip1.SetToolTip(Me.lblProcessedbytes, "Total Processed Bytes")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(48, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 15)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Total Bytes Processed :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(315, 15)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "-----------------------------------------------------------------------------"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(6, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(252, 30)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Note :- Please remember the Password used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             for the File Encrypti" & _
            "on."
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 122)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(58, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "&OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(161, 73)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(73, 15)
        Me.lblDate.TabIndex = 21
        Me.lblDate.Text = "                      "
        Me.ToolTip1.SetToolTip(Me.lblDate, "Last Modified")
        '
        'lblFilePath
        '
        Me.lblFilePath.AutoSize = True
        Me.lblFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilePath.Location = New System.Drawing.Point(118, 53)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(43, 15)
        Me.lblFilePath.TabIndex = 20
        Me.lblFilePath.Text = "            "
        Me.ToolTip1.SetToolTip(Me.lblFilePath, "File Path")
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileName.Location = New System.Drawing.Point(118, 33)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(52, 15)
        Me.lblFileName.TabIndex = 19
        Me.lblFileName.Text = "               "
        Me.ToolTip1.SetToolTip(Me.lblFileName, "File Name")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 15)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Date Of Encryption :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(48, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "File Path :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "File Name :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(9, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 50)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(79, 11)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(192, 17)
        Me.lblMessage.TabIndex = 14
        Me.lblMessage.Text = "File Encrypted Successfully!"
        '
        'gbAbout
        '
        Me.gbAbout.Controls.Add(Me.PictureBox4)
        Me.gbAbout.Controls.Add(Me.Label13)
        Me.gbAbout.Controls.Add(Me.Button1)
        Me.gbAbout.Controls.Add(Me.Label12)
        Me.gbAbout.Controls.Add(Me.PictureBox2)
        Me.gbAbout.Location = New System.Drawing.Point(5, 4)
        Me.gbAbout.Name = "gbAbout"
        Me.gbAbout.Size = New System.Drawing.Size(330, 153)
        Me.gbAbout.TabIndex = 3
        Me.gbAbout.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(3, 51)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(42, 52)
        Me.PictureBox4.TabIndex = 26
        Me.PictureBox4.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label13.Location = New System.Drawing.Point(53, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 15)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "support@fileencrypter.example"
        Me.ToolTip1.SetToolTip(Me.Label13, "Click Here to Send Feedback Email")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(266, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(319, 90)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(318, 39)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label14.Location = New System.Drawing.Point(7, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 15)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "File Encrypter 1.0"
        Me.ToolTip1.SetToolTip(Me.Label14, "File Encrypter")
        '
        'lblRegName
        '
        Me.lblRegName.AutoSize = True
        Me.lblRegName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegName.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRegName.Location = New System.Drawing.Point(163, 92)
        Me.lblRegName.Name = "lblRegName"
        Me.lblRegName.Size = New System.Drawing.Size(103, 15)
        Me.lblRegName.TabIndex = 30
        Me.lblRegName.Text = "                                "
        Me.ToolTip1.SetToolTip(Me.lblRegName, "Registered User Name")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label19.Location = New System.Drawing.Point(7, 121)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 30)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Copyright © 2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         By Alex J Morgan"
        Me.ToolTip1.SetToolTip(Me.Label19, "Designed by Alex Jordan Morgan")
        '
        'txtRegistration
        '
        Me.txtRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegistration.Location = New System.Drawing.Point(172, 97)
        Me.txtRegistration.MaxLength = 15
        Me.txtRegistration.Name = "txtRegistration"
        Me.txtRegistration.Size = New System.Drawing.Size(123, 20)
        Me.txtRegistration.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.txtRegistration, "Registration Key")
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(183, 127)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(68, 23)
        Me.btnContinue.TabIndex = 36
        Me.btnContinue.Text = "&Continue"
        Me.ToolTip1.SetToolTip(Me.btnContinue, "Continue Trial Version")
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnBuy
        '
        Me.btnBuy.Location = New System.Drawing.Point(253, 127)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Size = New System.Drawing.Size(68, 23)
        Me.btnBuy.TabIndex = 1
        Me.btnBuy.Text = "&Buy Now"
        Me.ToolTip1.SetToolTip(Me.btnBuy, "Register your Application")
        Me.btnBuy.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label18.Location = New System.Drawing.Point(238, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Copyright © 2011"
        Me.ToolTip1.SetToolTip(Me.Label18, "File Encrypter")
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblEmail.Location = New System.Drawing.Point(149, 39)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(154, 15)
        Me.lblEmail.TabIndex = 34
        Me.lblEmail.Text = "support@fileencrypter.example"
        Me.ToolTip1.SetToolTip(Me.lblEmail, "Click Here to Email Us")
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(0, -3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 41)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Registration")
        '
        'lblInstallmentNo
        '
        Me.lblInstallmentNo.AutoSize = True
        Me.lblInstallmentNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstallmentNo.ForeColor = System.Drawing.Color.Black
        Me.lblInstallmentNo.Location = New System.Drawing.Point(171, 77)
        Me.lblInstallmentNo.Name = "lblInstallmentNo"
        Me.lblInstallmentNo.Size = New System.Drawing.Size(84, 15)
        Me.lblInstallmentNo.TabIndex = 37
        Me.lblInstallmentNo.Text = "M                      "
        Me.ToolTip1.SetToolTip(Me.lblInstallmentNo, "Installation Number")
        '
        'lblComputer
        '
        Me.lblComputer.AutoSize = True
        Me.lblComputer.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComputer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblComputer.Location = New System.Drawing.Point(172, 59)
        Me.lblComputer.Name = "lblComputer"
        Me.lblComputer.Size = New System.Drawing.Size(84, 15)
        Me.lblComputer.TabIndex = 34
        Me.lblComputer.Text = "M                      "
        Me.ToolTip1.SetToolTip(Me.lblComputer, "Your Computer Name")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label21.Location = New System.Drawing.Point(46, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 15)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "File Encrypter 1.0"
        Me.ToolTip1.SetToolTip(Me.Label21, "File Encrypter")
        '
        'gbHelp
        '
        Me.gbHelp.Controls.Add(Me.Label18)
        Me.gbHelp.Controls.Add(Me.Label22)
        Me.gbHelp.Controls.Add(Me.lblRegName)
        Me.gbHelp.Controls.Add(Me.Label17)
        Me.gbHelp.Controls.Add(Me.Label14)
        Me.gbHelp.Controls.Add(Me.Label15)
        Me.gbHelp.Controls.Add(Me.Label16)
        Me.gbHelp.Controls.Add(Me.Button2)
        Me.gbHelp.Controls.Add(Me.Label24)
        Me.gbHelp.Location = New System.Drawing.Point(5, 3)
        Me.gbHelp.Name = "gbHelp"
        Me.gbHelp.Size = New System.Drawing.Size(331, 154)
        Me.gbHelp.TabIndex = 9
        Me.gbHelp.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(7, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 15)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "This Product is Licensed to :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(8, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(252, 30)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Note :- Please remember the Password used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             for the File Encrypti" & _
            "on."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(315, 60)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(315, 15)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "-----------------------------------------------------------------------------"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(264, 122)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "&OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(152, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 17)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Help"
        '
        'gbRegister
        '
        Me.gbRegister.Controls.Add(Me.Label21)
        Me.gbRegister.Controls.Add(Me.lblRegitration)
        Me.gbRegister.Controls.Add(Me.pnlBuyNow)
        Me.gbRegister.Controls.Add(Me.PictureBox5)
        Me.gbRegister.Controls.Add(Me.Label30)
        Me.gbRegister.Controls.Add(Me.lblInstallmentNo)
        Me.gbRegister.Controls.Add(Me.btnContinue)
        Me.gbRegister.Controls.Add(Me.picReg)
        Me.gbRegister.Controls.Add(Me.lblComputer)
        Me.gbRegister.Controls.Add(Me.txtRegistration)
        Me.gbRegister.Controls.Add(Me.Label27)
        Me.gbRegister.Controls.Add(Me.Label26)
        Me.gbRegister.Controls.Add(Me.Label19)
        Me.gbRegister.Controls.Add(Me.Label23)
        Me.gbRegister.Controls.Add(Me.btnBuy)
        Me.gbRegister.Controls.Add(Me.Label25)
        Me.gbRegister.Location = New System.Drawing.Point(5, 2)
        Me.gbRegister.Name = "gbRegister"
        Me.gbRegister.Size = New System.Drawing.Size(332, 156)
        Me.gbRegister.TabIndex = 10
        Me.gbRegister.TabStop = False
        '
        'lblRegitration
        '
        Me.lblRegitration.AutoSize = True
        Me.lblRegitration.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegitration.Location = New System.Drawing.Point(15, 26)
        Me.lblRegitration.Name = "lblRegitration"
        Me.lblRegitration.Size = New System.Drawing.Size(303, 30)
        Me.lblRegitration.TabIndex = 41
        Me.lblRegitration.Text = "Your                                   Trial Version Period is expired." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To use this application" & _
            " Please Register your product."
        '
        'pnlBuyNow
        '
        Me.pnlBuyNow.Controls.Add(Me.lblEmail)
        Me.pnlBuyNow.Controls.Add(Me.Label28)
        Me.pnlBuyNow.Controls.Add(Me.Label20)
        Me.pnlBuyNow.Controls.Add(Me.PictureBox3)
        Me.pnlBuyNow.Location = New System.Drawing.Point(5, 60)
        Me.pnlBuyNow.Name = "pnlBuyNow"
        Me.pnlBuyNow.Size = New System.Drawing.Size(324, 60)
        Me.pnlBuyNow.TabIndex = 40
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(0, 39)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 15)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "For Registration Email Us :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkRed
        Me.Label20.Location = New System.Drawing.Point(65, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(242, 30)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "File Encryper 1.0 Register and Secure your " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "importan" & _
            "t files from unautjorised access."
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(5, 47)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(47, 70)
        Me.PictureBox5.TabIndex = 39
        Me.PictureBox5.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(52, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 15)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Installation Number :"
        '
        'picReg
        '
        Me.picReg.Location = New System.Drawing.Point(300, 98)
        Me.picReg.Name = "picReg"
        Me.picReg.Size = New System.Drawing.Size(27, 19)
        Me.picReg.TabIndex = 11
        Me.picReg.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(51, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 15)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "Computer Name :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(52, 97)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 15)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "Registration Key :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 111)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(315, 15)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "-----------------------------------------------------------------------------"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(140, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 17)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Register"
        '
        'FileEncrypter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(342, 163)
        Me.Controls.Add(Me.gbRegister)
        Me.Controls.Add(Me.gbHelp)
        Me.Controls.Add(Me.gbAbout)
        Me.Controls.Add(Me.gbMessage)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Encrypter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbMessage.ResumeLayout(False)
        Me.gbMessage.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAbout.ResumeLayout(False)
        Me.gbAbout.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbHelp.ResumeLayout(False)
        Me.gbHelp.PerformLayout()
        Me.gbRegister.ResumeLayout(False)
        Me.gbRegister.PerformLayout()
        Me.pnlBuyNow.ResumeLayout(False)
        Me.pnlBuyNow.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDestination As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnAction As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblFilePath As System.Windows.Forms.Label
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblProcessedbytes As System.Windows.Forms.Label
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents gbAbout As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbHelp As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblRegName As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoDecrypt As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEncrypt As System.Windows.Forms.RadioButton
    Friend WithEvents gbRegister As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnBuy As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblComputer As System.Windows.Forms.Label
    Friend WithEvents txtRegistration As System.Windows.Forms.TextBox
    Friend WithEvents picReg As System.Windows.Forms.PictureBox
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblInstallmentNo As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlBuyNow As System.Windows.Forms.Panel
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblRegitration As System.Windows.Forms.Label

End Class
