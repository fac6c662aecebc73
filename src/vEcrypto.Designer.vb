<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vEcrypto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vEcrypto))
        Me.tab_EncDec = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lnk_clearDecode = New System.Windows.Forms.LinkLabel()
        Me.lnk_clearEncode = New System.Windows.Forms.LinkLabel()
        Me.link_efile = New System.Windows.Forms.LinkLabel()
        Me.link_etext = New System.Windows.Forms.LinkLabel()
        Me.link_selectfolder = New System.Windows.Forms.LinkLabel()
        Me.link_epasword = New System.Windows.Forms.LinkLabel()
        Me.cmd_Encode = New System.Windows.Forms.Button()
        Me.cmd_ebrowse = New System.Windows.Forms.Button()
        Me.txt_epath = New System.Windows.Forms.TextBox()
        Me.lbl_selectfolder = New System.Windows.Forms.Label()
        Me.txt_epasword = New System.Windows.Forms.TextBox()
        Me.lbl_epasword = New System.Windows.Forms.Label()
        Me.chk_efile = New System.Windows.Forms.CheckBox()
        Me.chk_etext = New System.Windows.Forms.CheckBox()
        Me.lbl_output = New System.Windows.Forms.Label()
        Me.lbl_Input = New System.Windows.Forms.Label()
        Me.txt_encoded = New System.Windows.Forms.TextBox()
        Me.txt_input = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lnk_clearDtext = New System.Windows.Forms.LinkLabel()
        Me.lnk_clearEtext = New System.Windows.Forms.LinkLabel()
        Me.lnk_dfile = New System.Windows.Forms.LinkLabel()
        Me.lnk_dtext = New System.Windows.Forms.LinkLabel()
        Me.lnk_selctfile = New System.Windows.Forms.LinkLabel()
        Me.lnk_dpasword = New System.Windows.Forms.LinkLabel()
        Me.cmd_Decode = New System.Windows.Forms.Button()
        Me.cmd_DBrowse = New System.Windows.Forms.Button()
        Me.txt_dpath = New System.Windows.Forms.TextBox()
        Me.lbl_SelectFile = New System.Windows.Forms.Label()
        Me.txt_dpasword = New System.Windows.Forms.TextBox()
        Me.lbl_dpasword = New System.Windows.Forms.Label()
        Me.chk_DecodeFile = New System.Windows.Forms.CheckBox()
        Me.chk_DecodeText = New System.Windows.Forms.CheckBox()
        Me.lbl_DecodedText = New System.Windows.Forms.Label()
        Me.lbl_EncodedText = New System.Windows.Forms.Label()
        Me.txt_DecodedText = New System.Windows.Forms.TextBox()
        Me.txt_EncodedText = New System.Windows.Forms.TextBox()
        Me.lbl_appName = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.status = New System.Windows.Forms.ToolStripLabel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tab_EncDec.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab_EncDec
        '
        Me.tab_EncDec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab_EncDec.Controls.Add(Me.TabPage1)
        Me.tab_EncDec.Controls.Add(Me.TabPage2)
        Me.tab_EncDec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tab_EncDec.Font = New System.Drawing.Font("Book Antiqua", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_EncDec.ItemSize = New System.Drawing.Size(468, 40)
        Me.tab_EncDec.Location = New System.Drawing.Point(7, 56)
        Me.tab_EncDec.Margin = New System.Windows.Forms.Padding(5)
        Me.tab_EncDec.Name = "tab_EncDec"
        Me.tab_EncDec.SelectedIndex = 0
        Me.tab_EncDec.ShowToolTips = True
        Me.tab_EncDec.Size = New System.Drawing.Size(939, 452)
        Me.tab_EncDec.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tab_EncDec.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.lnk_clearDecode)
        Me.TabPage1.Controls.Add(Me.lnk_clearEncode)
        Me.TabPage1.Controls.Add(Me.link_efile)
        Me.TabPage1.Controls.Add(Me.link_etext)
        Me.TabPage1.Controls.Add(Me.link_selectfolder)
        Me.TabPage1.Controls.Add(Me.link_epasword)
        Me.TabPage1.Controls.Add(Me.cmd_Encode)
        Me.TabPage1.Controls.Add(Me.cmd_ebrowse)
        Me.TabPage1.Controls.Add(Me.txt_epath)
        Me.TabPage1.Controls.Add(Me.lbl_selectfolder)
        Me.TabPage1.Controls.Add(Me.txt_epasword)
        Me.TabPage1.Controls.Add(Me.lbl_epasword)
        Me.TabPage1.Controls.Add(Me.chk_efile)
        Me.TabPage1.Controls.Add(Me.chk_etext)
        Me.TabPage1.Controls.Add(Me.lbl_output)
        Me.TabPage1.Controls.Add(Me.lbl_Input)
        Me.TabPage1.Controls.Add(Me.txt_encoded)
        Me.TabPage1.Controls.Add(Me.txt_input)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage1.Location = New System.Drawing.Point(4, 44)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(931, 404)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Encode"
        Me.TabPage1.ToolTipText = "Encrypt"
        '
        'lnk_clearDecode
        '
        Me.lnk_clearDecode.AutoSize = True
        Me.lnk_clearDecode.BackColor = System.Drawing.Color.Transparent
        Me.lnk_clearDecode.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_clearDecode.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_clearDecode.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnk_clearDecode.Location = New System.Drawing.Point(836, 279)
        Me.lnk_clearDecode.Name = "lnk_clearDecode"
        Me.lnk_clearDecode.Size = New System.Drawing.Size(40, 18)
        Me.lnk_clearDecode.TabIndex = 17
        Me.lnk_clearDecode.TabStop = True
        Me.lnk_clearDecode.Text = "Clear"
        '
        'lnk_clearEncode
        '
        Me.lnk_clearEncode.AutoSize = True
        Me.lnk_clearEncode.BackColor = System.Drawing.Color.Transparent
        Me.lnk_clearEncode.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_clearEncode.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_clearEncode.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnk_clearEncode.Location = New System.Drawing.Point(389, 279)
        Me.lnk_clearEncode.Name = "lnk_clearEncode"
        Me.lnk_clearEncode.Size = New System.Drawing.Size(40, 18)
        Me.lnk_clearEncode.TabIndex = 16
        Me.lnk_clearEncode.TabStop = True
        Me.lnk_clearEncode.Text = "Clear"
        '
        'link_efile
        '
        Me.link_efile.AutoSize = True
        Me.link_efile.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_efile.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.link_efile.Location = New System.Drawing.Point(176, 361)
        Me.link_efile.Name = "link_efile"
        Me.link_efile.Size = New System.Drawing.Size(26, 18)
        Me.link_efile.TabIndex = 15
        Me.link_efile.TabStop = True
        Me.link_efile.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.link_efile, "Select this option to get the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Encoded text encrypted in a file.")
        '
        'link_etext
        '
        Me.link_etext.AutoSize = True
        Me.link_etext.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_etext.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.link_etext.Location = New System.Drawing.Point(176, 327)
        Me.link_etext.Name = "link_etext"
        Me.link_etext.Size = New System.Drawing.Size(26, 18)
        Me.link_etext.TabIndex = 14
        Me.link_etext.TabStop = True
        Me.link_etext.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.link_etext, "Leave it checked to get the encoded text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as output in the ""Encoded Text"" Box.")
        '
        'link_selectfolder
        '
        Me.link_selectfolder.AutoSize = True
        Me.link_selectfolder.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_selectfolder.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.link_selectfolder.Location = New System.Drawing.Point(651, 324)
        Me.link_selectfolder.Name = "link_selectfolder"
        Me.link_selectfolder.Size = New System.Drawing.Size(26, 18)
        Me.link_selectfolder.TabIndex = 13
        Me.link_selectfolder.TabStop = True
        Me.link_selectfolder.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.link_selectfolder, "Select the o/p folder where the encrypted file will be saved.")
        '
        'link_epasword
        '
        Me.link_epasword.AutoSize = True
        Me.link_epasword.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_epasword.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.link_epasword.Location = New System.Drawing.Point(378, 324)
        Me.link_epasword.Name = "link_epasword"
        Me.link_epasword.Size = New System.Drawing.Size(26, 18)
        Me.link_epasword.TabIndex = 12
        Me.link_epasword.TabStop = True
        Me.link_epasword.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.link_epasword, "Enter the password for Encrypting the file.")
        '
        'cmd_Encode
        '
        Me.cmd_Encode.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Encode.Location = New System.Drawing.Point(792, 324)
        Me.cmd_Encode.Name = "cmd_Encode"
        Me.cmd_Encode.Size = New System.Drawing.Size(102, 58)
        Me.cmd_Encode.TabIndex = 6
        Me.cmd_Encode.Text = "Encode"
        Me.cmd_Encode.UseVisualStyleBackColor = True
        '
        'cmd_ebrowse
        '
        Me.cmd_ebrowse.Enabled = False
        Me.cmd_ebrowse.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_ebrowse.Location = New System.Drawing.Point(693, 355)
        Me.cmd_ebrowse.Name = "cmd_ebrowse"
        Me.cmd_ebrowse.Size = New System.Drawing.Size(37, 28)
        Me.cmd_ebrowse.TabIndex = 5
        Me.cmd_ebrowse.Text = "..."
        Me.ToolTip2.SetToolTip(Me.cmd_ebrowse, "Browse")
        Me.cmd_ebrowse.UseVisualStyleBackColor = True
        '
        'txt_epath
        '
        Me.txt_epath.Enabled = False
        Me.txt_epath.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_epath.Location = New System.Drawing.Point(488, 356)
        Me.txt_epath.Name = "txt_epath"
        Me.txt_epath.Size = New System.Drawing.Size(203, 27)
        Me.txt_epath.TabIndex = 9
        '
        'lbl_selectfolder
        '
        Me.lbl_selectfolder.AutoSize = True
        Me.lbl_selectfolder.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_selectfolder.Location = New System.Drawing.Point(484, 324)
        Me.lbl_selectfolder.Name = "lbl_selectfolder"
        Me.lbl_selectfolder.Size = New System.Drawing.Size(163, 23)
        Me.lbl_selectfolder.TabIndex = 8
        Me.lbl_selectfolder.Text = "Select output Target"
        '
        'txt_epasword
        '
        Me.txt_epasword.Enabled = False
        Me.txt_epasword.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_epasword.Location = New System.Drawing.Point(245, 356)
        Me.txt_epasword.Name = "txt_epasword"
        Me.txt_epasword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_epasword.Size = New System.Drawing.Size(202, 27)
        Me.txt_epasword.TabIndex = 4
        '
        'lbl_epasword
        '
        Me.lbl_epasword.AutoSize = True
        Me.lbl_epasword.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_epasword.Location = New System.Drawing.Point(241, 324)
        Me.lbl_epasword.Name = "lbl_epasword"
        Me.lbl_epasword.Size = New System.Drawing.Size(131, 23)
        Me.lbl_epasword.TabIndex = 6
        Me.lbl_epasword.Text = "Enter Password"
        '
        'chk_efile
        '
        Me.chk_efile.AutoSize = True
        Me.chk_efile.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_efile.Location = New System.Drawing.Point(41, 358)
        Me.chk_efile.Name = "chk_efile"
        Me.chk_efile.Size = New System.Drawing.Size(135, 27)
        Me.chk_efile.TabIndex = 3
        Me.chk_efile.Text = "Encode to File"
        Me.chk_efile.UseVisualStyleBackColor = True
        '
        'chk_etext
        '
        Me.chk_etext.AutoSize = True
        Me.chk_etext.Checked = True
        Me.chk_etext.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_etext.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_etext.Location = New System.Drawing.Point(41, 323)
        Me.chk_etext.Name = "chk_etext"
        Me.chk_etext.Size = New System.Drawing.Size(139, 27)
        Me.chk_etext.TabIndex = 2
        Me.chk_etext.Text = "Encode to Text"
        Me.chk_etext.UseVisualStyleBackColor = True
        '
        'lbl_output
        '
        Me.lbl_output.AutoSize = True
        Me.lbl_output.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_output.Location = New System.Drawing.Point(483, 33)
        Me.lbl_output.Name = "lbl_output"
        Me.lbl_output.Size = New System.Drawing.Size(138, 26)
        Me.lbl_output.TabIndex = 3
        Me.lbl_output.Text = "Encoded Text :"
        '
        'lbl_Input
        '
        Me.lbl_Input.AutoSize = True
        Me.lbl_Input.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Input.Location = New System.Drawing.Point(36, 33)
        Me.lbl_Input.Name = "lbl_Input"
        Me.lbl_Input.Size = New System.Drawing.Size(110, 26)
        Me.lbl_Input.TabIndex = 2
        Me.lbl_Input.Text = "Input Text :"
        '
        'txt_encoded
        '
        Me.txt_encoded.AcceptsReturn = True
        Me.txt_encoded.AcceptsTab = True
        Me.txt_encoded.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_encoded.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_encoded.Location = New System.Drawing.Point(488, 75)
        Me.txt_encoded.Multiline = True
        Me.txt_encoded.Name = "txt_encoded"
        Me.txt_encoded.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_encoded.Size = New System.Drawing.Size(406, 224)
        Me.txt_encoded.TabIndex = 1
        '
        'txt_input
        '
        Me.txt_input.AcceptsReturn = True
        Me.txt_input.AcceptsTab = True
        Me.txt_input.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_input.Location = New System.Drawing.Point(41, 75)
        Me.txt_input.Multiline = True
        Me.txt_input.Name = "txt_input"
        Me.txt_input.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_input.Size = New System.Drawing.Size(406, 224)
        Me.txt_input.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lnk_clearDtext)
        Me.TabPage2.Controls.Add(Me.lnk_clearEtext)
        Me.TabPage2.Controls.Add(Me.lnk_dfile)
        Me.TabPage2.Controls.Add(Me.lnk_dtext)
        Me.TabPage2.Controls.Add(Me.lnk_selctfile)
        Me.TabPage2.Controls.Add(Me.lnk_dpasword)
        Me.TabPage2.Controls.Add(Me.cmd_Decode)
        Me.TabPage2.Controls.Add(Me.cmd_DBrowse)
        Me.TabPage2.Controls.Add(Me.txt_dpath)
        Me.TabPage2.Controls.Add(Me.lbl_SelectFile)
        Me.TabPage2.Controls.Add(Me.txt_dpasword)
        Me.TabPage2.Controls.Add(Me.lbl_dpasword)
        Me.TabPage2.Controls.Add(Me.chk_DecodeFile)
        Me.TabPage2.Controls.Add(Me.chk_DecodeText)
        Me.TabPage2.Controls.Add(Me.lbl_DecodedText)
        Me.TabPage2.Controls.Add(Me.lbl_EncodedText)
        Me.TabPage2.Controls.Add(Me.txt_DecodedText)
        Me.TabPage2.Controls.Add(Me.txt_EncodedText)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage2.Location = New System.Drawing.Point(4, 44)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(931, 404)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Decode"
        Me.TabPage2.ToolTipText = "Decypt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lnk_clearDtext
        '
        Me.lnk_clearDtext.AutoSize = True
        Me.lnk_clearDtext.BackColor = System.Drawing.Color.Transparent
        Me.lnk_clearDtext.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_clearDtext.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_clearDtext.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnk_clearDtext.Location = New System.Drawing.Point(836, 278)
        Me.lnk_clearDtext.Name = "lnk_clearDtext"
        Me.lnk_clearDtext.Size = New System.Drawing.Size(40, 18)
        Me.lnk_clearDtext.TabIndex = 29
        Me.lnk_clearDtext.TabStop = True
        Me.lnk_clearDtext.Text = "Clear"
        '
        'lnk_clearEtext
        '
        Me.lnk_clearEtext.AutoSize = True
        Me.lnk_clearEtext.BackColor = System.Drawing.Color.Transparent
        Me.lnk_clearEtext.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_clearEtext.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_clearEtext.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnk_clearEtext.Location = New System.Drawing.Point(388, 278)
        Me.lnk_clearEtext.Name = "lnk_clearEtext"
        Me.lnk_clearEtext.Size = New System.Drawing.Size(40, 18)
        Me.lnk_clearEtext.TabIndex = 28
        Me.lnk_clearEtext.TabStop = True
        Me.lnk_clearEtext.Text = "Clear"
        '
        'lnk_dfile
        '
        Me.lnk_dfile.AutoSize = True
        Me.lnk_dfile.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_dfile.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_dfile.Location = New System.Drawing.Point(167, 360)
        Me.lnk_dfile.Name = "lnk_dfile"
        Me.lnk_dfile.Size = New System.Drawing.Size(26, 18)
        Me.lnk_dfile.TabIndex = 27
        Me.lnk_dfile.TabStop = True
        Me.lnk_dfile.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.lnk_dfile, "Select this option if you need to decode the message from a previously encrypted " & _
                "file.")
        '
        'lnk_dtext
        '
        Me.lnk_dtext.AutoSize = True
        Me.lnk_dtext.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_dtext.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_dtext.Location = New System.Drawing.Point(167, 326)
        Me.lnk_dtext.Name = "lnk_dtext"
        Me.lnk_dtext.Size = New System.Drawing.Size(26, 18)
        Me.lnk_dtext.TabIndex = 26
        Me.lnk_dtext.TabStop = True
        Me.lnk_dtext.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.lnk_dtext, "Keep it selected to get decoded text as o/p in the ""Decode Text"" Box.")
        '
        'lnk_selctfile
        '
        Me.lnk_selctfile.AutoSize = True
        Me.lnk_selctfile.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_selctfile.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_selctfile.Location = New System.Drawing.Point(417, 323)
        Me.lnk_selctfile.Name = "lnk_selctfile"
        Me.lnk_selctfile.Size = New System.Drawing.Size(26, 18)
        Me.lnk_selctfile.TabIndex = 25
        Me.lnk_selctfile.TabStop = True
        Me.lnk_selctfile.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.lnk_selctfile, "Click the button below to select the encrypted file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This option will activate itself once y" & _
                "ou select the ""Decode a File"" option.")
        '
        'lnk_dpasword
        '
        Me.lnk_dpasword.AutoSize = True
        Me.lnk_dpasword.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_dpasword.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnk_dpasword.Location = New System.Drawing.Point(678, 323)
        Me.lnk_dpasword.Name = "lnk_dpasword"
        Me.lnk_dpasword.Size = New System.Drawing.Size(26, 18)
        Me.lnk_dpasword.TabIndex = 24
        Me.lnk_dpasword.TabStop = True
        Me.lnk_dpasword.Text = "(?)"
        Me.ToolTip1.SetToolTip(Me.lnk_dpasword, "Enter the password to decode the message from the encrypted file. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter the password that was used t" & _
                "o encrypt the file earlier.")
        '
        'cmd_Decode
        '
        Me.cmd_Decode.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Decode.Location = New System.Drawing.Point(791, 323)
        Me.cmd_Decode.Name = "cmd_Decode"
        Me.cmd_Decode.Size = New System.Drawing.Size(102, 58)
        Me.cmd_Decode.TabIndex = 23
        Me.cmd_Decode.Text = "Decode"
        Me.cmd_Decode.UseVisualStyleBackColor = True
        '
        'cmd_DBrowse
        '
        Me.cmd_DBrowse.Enabled = False
        Me.cmd_DBrowse.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_DBrowse.Location = New System.Drawing.Point(450, 354)
        Me.cmd_DBrowse.Name = "cmd_DBrowse"
        Me.cmd_DBrowse.Size = New System.Drawing.Size(37, 28)
        Me.cmd_DBrowse.TabIndex = 22
        Me.cmd_DBrowse.Text = "..."
        Me.ToolTip2.SetToolTip(Me.cmd_DBrowse, "Browse")
        Me.cmd_DBrowse.UseVisualStyleBackColor = True
        '
        'txt_dpath
        '
        Me.txt_dpath.Enabled = False
        Me.txt_dpath.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dpath.Location = New System.Drawing.Point(245, 355)
        Me.txt_dpath.Name = "txt_dpath"
        Me.txt_dpath.Size = New System.Drawing.Size(203, 27)
        Me.txt_dpath.TabIndex = 21
        '
        'lbl_SelectFile
        '
        Me.lbl_SelectFile.AutoSize = True
        Me.lbl_SelectFile.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_SelectFile.Location = New System.Drawing.Point(241, 323)
        Me.lbl_SelectFile.Name = "lbl_SelectFile"
        Me.lbl_SelectFile.Size = New System.Drawing.Size(167, 23)
        Me.lbl_SelectFile.TabIndex = 20
        Me.lbl_SelectFile.Text = "Select Encrypted File"
        '
        'txt_dpasword
        '
        Me.txt_dpasword.Enabled = False
        Me.txt_dpasword.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dpasword.Location = New System.Drawing.Point(545, 355)
        Me.txt_dpasword.Name = "txt_dpasword"
        Me.txt_dpasword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_dpasword.Size = New System.Drawing.Size(202, 27)
        Me.txt_dpasword.TabIndex = 19
        '
        'lbl_dpasword
        '
        Me.lbl_dpasword.AutoSize = True
        Me.lbl_dpasword.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_dpasword.Location = New System.Drawing.Point(541, 323)
        Me.lbl_dpasword.Name = "lbl_dpasword"
        Me.lbl_dpasword.Size = New System.Drawing.Size(131, 23)
        Me.lbl_dpasword.TabIndex = 18
        Me.lbl_dpasword.Text = "Enter Password"
        '
        'chk_DecodeFile
        '
        Me.chk_DecodeFile.AutoSize = True
        Me.chk_DecodeFile.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_DecodeFile.Location = New System.Drawing.Point(40, 357)
        Me.chk_DecodeFile.Name = "chk_DecodeFile"
        Me.chk_DecodeFile.Size = New System.Drawing.Size(130, 27)
        Me.chk_DecodeFile.TabIndex = 17
        Me.chk_DecodeFile.Text = "Decode a File"
        Me.chk_DecodeFile.UseVisualStyleBackColor = True
        '
        'chk_DecodeText
        '
        Me.chk_DecodeText.AutoSize = True
        Me.chk_DecodeText.Checked = True
        Me.chk_DecodeText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_DecodeText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_DecodeText.Location = New System.Drawing.Point(40, 322)
        Me.chk_DecodeText.Name = "chk_DecodeText"
        Me.chk_DecodeText.Size = New System.Drawing.Size(121, 27)
        Me.chk_DecodeText.TabIndex = 16
        Me.chk_DecodeText.Text = "Decode Text"
        Me.chk_DecodeText.UseVisualStyleBackColor = True
        '
        'lbl_DecodedText
        '
        Me.lbl_DecodedText.AutoSize = True
        Me.lbl_DecodedText.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DecodedText.Location = New System.Drawing.Point(483, 33)
        Me.lbl_DecodedText.Name = "lbl_DecodedText"
        Me.lbl_DecodedText.Size = New System.Drawing.Size(141, 26)
        Me.lbl_DecodedText.TabIndex = 7
        Me.lbl_DecodedText.Text = "Decoded Text :"
        '
        'lbl_EncodedText
        '
        Me.lbl_EncodedText.AutoSize = True
        Me.lbl_EncodedText.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EncodedText.Location = New System.Drawing.Point(36, 33)
        Me.lbl_EncodedText.Name = "lbl_EncodedText"
        Me.lbl_EncodedText.Size = New System.Drawing.Size(138, 26)
        Me.lbl_EncodedText.TabIndex = 6
        Me.lbl_EncodedText.Text = "Encoded Text :"
        '
        'txt_DecodedText
        '
        Me.txt_DecodedText.AcceptsReturn = True
        Me.txt_DecodedText.AcceptsTab = True
        Me.txt_DecodedText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DecodedText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_DecodedText.Location = New System.Drawing.Point(488, 75)
        Me.txt_DecodedText.Multiline = True
        Me.txt_DecodedText.Name = "txt_DecodedText"
        Me.txt_DecodedText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_DecodedText.Size = New System.Drawing.Size(406, 224)
        Me.txt_DecodedText.TabIndex = 5
        '
        'txt_EncodedText
        '
        Me.txt_EncodedText.AcceptsReturn = True
        Me.txt_EncodedText.AcceptsTab = True
        Me.txt_EncodedText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_EncodedText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_EncodedText.Location = New System.Drawing.Point(41, 75)
        Me.txt_EncodedText.Multiline = True
        Me.txt_EncodedText.Name = "txt_EncodedText"
        Me.txt_EncodedText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_EncodedText.Size = New System.Drawing.Size(406, 224)
        Me.txt_EncodedText.TabIndex = 4
        '
        'lbl_appName
        '
        Me.lbl_appName.AutoSize = True
        Me.lbl_appName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_appName.Font = New System.Drawing.Font("Mistral", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_appName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lbl_appName.Location = New System.Drawing.Point(12, 12)
        Me.lbl_appName.Name = "lbl_appName"
        Me.lbl_appName.Size = New System.Drawing.Size(101, 33)
        Me.lbl_appName.TabIndex = 4
        Me.lbl_appName.Text = "vCrypto..."
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = False
        Me.OpenFileDialog1.Filter = "vCrypt|*.vCrypt"
        Me.OpenFileDialog1.Title = "Select Encrypted File"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Location = New System.Drawing.Point(7, 510)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(939, 28)
        Me.Panel1.TabIndex = 5
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.ToolStripSeparator2, Me.status})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(939, 28)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(32, 25)
        Me.ToolStripLabel1.Text = "Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(40, 25)
        Me.ToolStripLabel2.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 28)
        '
        'status
        '
        Me.status.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.status.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(38, 25)
        Me.status.Text = "status"
        Me.status.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.AddExtension = False
        Me.SaveFileDialog1.Filter = "vCrypt|"
        Me.SaveFileDialog1.RestoreDirectory = True
        Me.SaveFileDialog1.Title = "Select O/p File"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(912, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(876, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vEcrypto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(953, 541)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_appName)
        Me.Controls.Add(Me.tab_EncDec)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "vEcrypto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.tab_EncDec.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tab_EncDec As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txt_encoded As System.Windows.Forms.TextBox
    Friend WithEvents txt_input As System.Windows.Forms.TextBox
    Friend WithEvents lbl_output As System.Windows.Forms.Label
    Friend WithEvents lbl_Input As System.Windows.Forms.Label
    Friend WithEvents cmd_Encode As System.Windows.Forms.Button
    Friend WithEvents cmd_ebrowse As System.Windows.Forms.Button
    Friend WithEvents txt_epath As System.Windows.Forms.TextBox
    Friend WithEvents lbl_selectfolder As System.Windows.Forms.Label
    Friend WithEvents txt_epasword As System.Windows.Forms.TextBox
    Friend WithEvents lbl_epasword As System.Windows.Forms.Label
    Friend WithEvents chk_efile As System.Windows.Forms.CheckBox
    Friend WithEvents chk_etext As System.Windows.Forms.CheckBox
    Friend WithEvents link_efile As System.Windows.Forms.LinkLabel
    Friend WithEvents link_etext As System.Windows.Forms.LinkLabel
    Friend WithEvents link_selectfolder As System.Windows.Forms.LinkLabel
    Friend WithEvents link_epasword As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_appName As System.Windows.Forms.Label
    Friend WithEvents lbl_DecodedText As System.Windows.Forms.Label
    Friend WithEvents lbl_EncodedText As System.Windows.Forms.Label
    Friend WithEvents txt_DecodedText As System.Windows.Forms.TextBox
    Friend WithEvents txt_EncodedText As System.Windows.Forms.TextBox
    Friend WithEvents lnk_dfile As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_dtext As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_selctfile As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_dpasword As System.Windows.Forms.LinkLabel
    Friend WithEvents cmd_Decode As System.Windows.Forms.Button
    Friend WithEvents cmd_DBrowse As System.Windows.Forms.Button
    Friend WithEvents txt_dpath As System.Windows.Forms.TextBox
    Friend WithEvents lbl_SelectFile As System.Windows.Forms.Label
    Friend WithEvents txt_dpasword As System.Windows.Forms.TextBox
    Friend WithEvents lbl_dpasword As System.Windows.Forms.Label
    Friend WithEvents chk_DecodeFile As System.Windows.Forms.CheckBox
    Friend WithEvents chk_DecodeText As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnk_clearDecode As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_clearEncode As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_clearDtext As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_clearEtext As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents status As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
