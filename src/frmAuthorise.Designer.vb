<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuthorise
    Inherits frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuthorise))
        Me.lblDealerCode = New System.Windows.Forms.Label()
        Me.btnSetServiceAddress = New System.Windows.Forms.Button()
        Me.lblSeverURL = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnUndo = New System.Windows.Forms.Button()
        Me.pnlAdvanced = New System.Windows.Forms.Panel()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.txtDealerCode = New System.Windows.Forms.TextBox()
        Me.txtUrl = New System.Windows.Forms.TextBox()
        Me.pnlLogin = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnlInfo = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.cboSite = New System.Windows.Forms.ComboBox()
        Me.pnlButtons.SuspendLayout()
        Me.pnlAdvanced.SuspendLayout()
        Me.pnlLogin.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDealerCode
        '
        Me.lblDealerCode.AutoSize = True
        Me.lblDealerCode.ForeColor = System.Drawing.Color.White
        Me.lblDealerCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDealerCode.Location = New System.Drawing.Point(6, 40)
        Me.lblDealerCode.Name = "lblDealerCode"
        Me.lblDealerCode.Size = New System.Drawing.Size(68, 13)
        Me.lblDealerCode.TabIndex = 22
        Me.lblDealerCode.Text = "Dealer code:"
        '
        'btnSetServiceAddress
        '
        Me.btnSetServiceAddress.BackgroundImage = My.Resources.Resources.ss_sub_apply_24
        Me.btnSetServiceAddress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSetServiceAddress.FlatAppearance.BorderSize = 0
        Me.btnSetServiceAddress.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSetServiceAddress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSetServiceAddress.Location = New System.Drawing.Point(287, 8)
        Me.btnSetServiceAddress.Name = "btnSetServiceAddress"
        Me.btnSetServiceAddress.Size = New System.Drawing.Size(26, 26)
        Me.btnSetServiceAddress.TabIndex = 4
        '
        'lblSeverURL
        '
        Me.lblSeverURL.AutoSize = True
        Me.lblSeverURL.ForeColor = System.Drawing.Color.White
        Me.lblSeverURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSeverURL.Location = New System.Drawing.Point(6, 12)
        Me.lblSeverURL.Name = "lblSeverURL"
        Me.lblSeverURL.Size = New System.Drawing.Size(65, 13)
        Me.lblSeverURL.TabIndex = 20
        Me.lblSeverURL.Text = "Server URL:"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(7, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 29)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Please use valid user name and password to login to the system."
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Password:"
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.Color.Transparent
        Me.pnlButtons.Controls.Add(Me.Panel3)
        Me.pnlButtons.Controls.Add(Me.btnOk)
        Me.pnlButtons.Controls.Add(Me.btnUndo)
        Me.pnlButtons.Location = New System.Drawing.Point(7, 244)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(320, 52)
        Me.pnlButtons.TabIndex = 29
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(-166, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 1)
        Me.Panel3.TabIndex = 9
        '
        'btnOk
        '
        Me.btnOk.BackgroundImage = My.Resources.Resources.ss_inner_button_click
        Me.btnOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOk.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.btnOk.Image = CType(resources.GetObject("btnOk.Image"), System.Drawing.Image)
        Me.btnOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOk.Location = New System.Drawing.Point(144, 6)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(85, 41)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "Log In"
        Me.btnOk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnUndo
        '
        Me.btnUndo.BackgroundImage = My.Resources.Resources.ss_inner_button_click
        Me.btnUndo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUndo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.btnUndo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUndo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnUndo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.btnUndo.Image = CType(resources.GetObject("btnUndo.Image"), System.Drawing.Image)
        Me.btnUndo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUndo.Location = New System.Drawing.Point(232, 6)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(85, 41)
        Me.btnUndo.TabIndex = 8
        Me.btnUndo.Text = "Cancel"
        Me.btnUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnlAdvanced
        '
        Me.pnlAdvanced.BackColor = System.Drawing.Color.Transparent
        Me.pnlAdvanced.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlAdvanced.Controls.Add(Me.cboSite)
        Me.pnlAdvanced.Controls.Add(Me.lblSite)
        Me.pnlAdvanced.Controls.Add(Me.txtDealerCode)
        Me.pnlAdvanced.Controls.Add(Me.txtUrl)
        Me.pnlAdvanced.Controls.Add(Me.lblDealerCode)
        Me.pnlAdvanced.Controls.Add(Me.btnSetServiceAddress)
        Me.pnlAdvanced.Controls.Add(Me.lblSeverURL)
        Me.pnlAdvanced.Location = New System.Drawing.Point(3, 97)
        Me.pnlAdvanced.Name = "pnlAdvanced"
        Me.pnlAdvanced.Size = New System.Drawing.Size(316, 68)
        Me.pnlAdvanced.TabIndex = 28
        '
        'lblSite
        '
        Me.lblSite.AutoSize = True
        Me.lblSite.ForeColor = System.Drawing.Color.White
        Me.lblSite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSite.Location = New System.Drawing.Point(6, 69)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(29, 13)
        Me.lblSite.TabIndex = 31
        Me.lblSite.Text = "Site:"
        Me.lblSite.Visible = False
        '
        'txtDealerCode
        '
        Me.txtDealerCode.Location = New System.Drawing.Point(76, 37)
        Me.txtDealerCode.Name = "txtDealerCode"
        Me.txtDealerCode.Size = New System.Drawing.Size(149, 21)
        Me.txtDealerCode.TabIndex = 29
        '
        'txtUrl
        '
        Me.txtUrl.Location = New System.Drawing.Point(76, 9)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(209, 21)
        Me.txtUrl.TabIndex = 28
        '
        'pnlLogin
        '
        Me.pnlLogin.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.pnlLogin.BackgroundImage = My.Resources.Resources.main_title_bg
        Me.pnlLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlLogin.Controls.Add(Me.Panel2)
        Me.pnlLogin.Controls.Add(Me.pnlButtons)
        Me.pnlLogin.Controls.Add(Me.pnlInfo)
        Me.pnlLogin.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLogin.Location = New System.Drawing.Point(0, 0)
        Me.pnlLogin.Name = "pnlLogin"
        Me.pnlLogin.Size = New System.Drawing.Size(334, 304)
        Me.pnlLogin.TabIndex = 25
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(322, 64)
        Me.Panel2.TabIndex = 32
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.ss_login_salestar_logo
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(3, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(119, 55)
        Me.Panel1.TabIndex = 31
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(-166, 59)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(640, 1)
        Me.Panel4.TabIndex = 32
        '
        'pnlInfo
        '
        Me.pnlInfo.AutoSize = True
        Me.pnlInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlInfo.Controls.Add(Me.Panel5)
        Me.pnlInfo.Controls.Add(Me.pnlAdvanced)
        Me.pnlInfo.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlInfo.Location = New System.Drawing.Point(5, 72)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(322, 168)
        Me.pnlInfo.TabIndex = 20
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.txtPassword)
        Me.Panel5.Controls.Add(Me.txtUserName)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(311, 88)
        Me.Panel5.TabIndex = 30
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(76, 60)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(149, 21)
        Me.txtPassword.TabIndex = 28
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(76, 33)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(149, 21)
        Me.txtUserName.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User name:"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'BackgroundWorker1
        '
        '
        'cboSite
        '
        Me.cboSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSite.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboSite.ItemHeight = 13
        Me.cboSite.Location = New System.Drawing.Point(76, 66)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(152, 21)
        Me.cboSite.TabIndex = 30
        Me.cboSite.Visible = False
        '
        'frmAuthorise
        '
        Me.BackgroundImage = My.Resources.Resources.main_bg
        Me.ClientSize = New System.Drawing.Size(334, 304)
        Me.Controls.Add(Me.pnlLogin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(340, 330)
        Me.MinimumSize = New System.Drawing.Size(340, 330)
        Me.Name = "frmAuthorise"
        Me.Text = "login"
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlAdvanced.ResumeLayout(False)
        Me.pnlAdvanced.PerformLayout()
        Me.pnlLogin.ResumeLayout(False)
        Me.pnlLogin.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.pnlInfo.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDealerCode As System.Windows.Forms.Label
    Friend WithEvents btnSetServiceAddress As System.Windows.Forms.Button
    Friend WithEvents lblSeverURL As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents pnlAdvanced As System.Windows.Forms.Panel
    Friend WithEvents pnlLogin As System.Windows.Forms.Panel
    Friend WithEvents pnlInfo As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtDealerCode As System.Windows.Forms.TextBox
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboSite As System.Windows.Forms.ComboBox

End Class
