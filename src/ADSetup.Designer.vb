<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ADSetup
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ADSetup))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.cmdSav = New System.Windows.Forms.ToolStripButton()
        Me.cmdRev = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdExt = New System.Windows.Forms.ToolStripButton()
        Me.Cntr = New System.Windows.Forms.Panel()
        Me.h_commcode2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.commcode2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Web_PictUrl = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.FTP_Password_items = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FTP_UserName_items = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FTP_HostName_items = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.FTP_Password = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FTP_UserName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FTP_HostName = New System.Windows.Forms.TextBox()
        Me.h_commcode = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.commcode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.retaildisclimit = New System.Windows.Forms.TextBox()
        Me.SMSInvAmnt = New System.Windows.Forms.CheckBox()
        Me.SwBrByentry = New System.Windows.Forms.RadioButton()
        Me.SwBrGlobal = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.eMailOption = New System.Windows.Forms.CheckBox()
        Me.SMSOption = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AgePerd4 = New System.Windows.Forms.TextBox()
        Me.AgePerd3 = New System.Windows.Forms.TextBox()
        Me.AgePerd2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AgePerd1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.defaloca = New System.Windows.Forms.TextBox()
        Me.brancode = New System.Windows.Forms.TextBox()
        Me.h_bankcode = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bankcode = New System.Windows.Forms.TextBox()
        Me.h_cashcode = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cashcode = New System.Windows.Forms.TextBox()
        Me.h_cartcode = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cartcode = New System.Windows.Forms.TextBox()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.Cntr.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(1119, 28)
        Me.MenuStrip.TabIndex = 7
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator8, Me.ExitToolStripMenuItem2})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(99, 6)
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(102, 24)
        Me.ExitToolStripMenuItem2.Text = "E&xit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(45, 24)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSav, Me.cmdRev, Me.ToolStripSeparator2, Me.cmdExt})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1119, 36)
        Me.ToolStrip.TabIndex = 9
        Me.ToolStrip.TabStop = True
        Me.ToolStrip.Text = "ToolStrip"
        '
        'cmdSav
        '
        Me.cmdSav.AutoSize = False
        Me.cmdSav.Image = CType(resources.GetObject("cmdSav.Image"), System.Drawing.Image)
        Me.cmdSav.ImageTransparentColor = System.Drawing.Color.Black
        Me.cmdSav.Name = "cmdSav"
        Me.cmdSav.Size = New System.Drawing.Size(40, 33)
        Me.cmdSav.Tag = "F01-04"
        Me.cmdSav.Text = "&Save"
        Me.cmdSav.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdRev
        '
        Me.cmdRev.AutoSize = False
        Me.cmdRev.Image = CType(resources.GetObject("cmdRev.Image"), System.Drawing.Image)
        Me.cmdRev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdRev.Name = "cmdRev"
        Me.cmdRev.Size = New System.Drawing.Size(40, 33)
        Me.cmdRev.Tag = "F01-06"
        Me.cmdRev.Text = "&Undo"
        Me.cmdRev.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 36)
        '
        'cmdExt
        '
        Me.cmdExt.AutoSize = False
        Me.cmdExt.Image = CType(resources.GetObject("cmdExt.Image"), System.Drawing.Image)
        Me.cmdExt.ImageTransparentColor = System.Drawing.Color.Black
        Me.cmdExt.Name = "cmdExt"
        Me.cmdExt.Size = New System.Drawing.Size(40, 33)
        Me.cmdExt.Tag = "F01-03"
        Me.cmdExt.Text = "&Close"
        Me.cmdExt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Cntr
        '
        Me.Cntr.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Cntr.Controls.Add(Me.h_cartcode)
        Me.Cntr.Controls.Add(Me.Label20)
        Me.Cntr.Controls.Add(Me.cartcode)
        Me.Cntr.Controls.Add(Me.h_commcode2)
        Me.Cntr.Controls.Add(Me.Label19)
        Me.Cntr.Controls.Add(Me.commcode2)
        Me.Cntr.Controls.Add(Me.Label16)
        Me.Cntr.Controls.Add(Me.Web_PictUrl)
        Me.Cntr.Controls.Add(Me.Label17)
        Me.Cntr.Controls.Add(Me.FTP_Password_items)
        Me.Cntr.Controls.Add(Me.Label18)
        Me.Cntr.Controls.Add(Me.FTP_UserName_items)
        Me.Cntr.Controls.Add(Me.Label15)
        Me.Cntr.Controls.Add(Me.FTP_HostName_items)
        Me.Cntr.Controls.Add(Me.Label14)
        Me.Cntr.Controls.Add(Me.FTP_Password)
        Me.Cntr.Controls.Add(Me.Label13)
        Me.Cntr.Controls.Add(Me.FTP_UserName)
        Me.Cntr.Controls.Add(Me.Label12)
        Me.Cntr.Controls.Add(Me.FTP_HostName)
        Me.Cntr.Controls.Add(Me.h_commcode)
        Me.Cntr.Controls.Add(Me.Label11)
        Me.Cntr.Controls.Add(Me.commcode)
        Me.Cntr.Controls.Add(Me.Label10)
        Me.Cntr.Controls.Add(Me.retaildisclimit)
        Me.Cntr.Controls.Add(Me.SMSInvAmnt)
        Me.Cntr.Controls.Add(Me.SwBrByentry)
        Me.Cntr.Controls.Add(Me.SwBrGlobal)
        Me.Cntr.Controls.Add(Me.Label9)
        Me.Cntr.Controls.Add(Me.eMailOption)
        Me.Cntr.Controls.Add(Me.SMSOption)
        Me.Cntr.Controls.Add(Me.Label8)
        Me.Cntr.Controls.Add(Me.Label7)
        Me.Cntr.Controls.Add(Me.Label6)
        Me.Cntr.Controls.Add(Me.Label5)
        Me.Cntr.Controls.Add(Me.AgePerd4)
        Me.Cntr.Controls.Add(Me.AgePerd3)
        Me.Cntr.Controls.Add(Me.AgePerd2)
        Me.Cntr.Controls.Add(Me.Label4)
        Me.Cntr.Controls.Add(Me.AgePerd1)
        Me.Cntr.Controls.Add(Me.Label3)
        Me.Cntr.Controls.Add(Me.defaloca)
        Me.Cntr.Controls.Add(Me.brancode)
        Me.Cntr.Controls.Add(Me.h_bankcode)
        Me.Cntr.Controls.Add(Me.Label1)
        Me.Cntr.Controls.Add(Me.bankcode)
        Me.Cntr.Controls.Add(Me.h_cashcode)
        Me.Cntr.Controls.Add(Me.Label2)
        Me.Cntr.Controls.Add(Me.cashcode)
        Me.Cntr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cntr.Location = New System.Drawing.Point(0, 64)
        Me.Cntr.Margin = New System.Windows.Forms.Padding(4)
        Me.Cntr.Name = "Cntr"
        Me.Cntr.Size = New System.Drawing.Size(1119, 565)
        Me.Cntr.TabIndex = 10
        '
        'h_commcode2
        '
        Me.h_commcode2.BackColor = System.Drawing.Color.DarkGray
        Me.h_commcode2.Location = New System.Drawing.Point(438, 205)
        Me.h_commcode2.Margin = New System.Windows.Forms.Padding(4)
        Me.h_commcode2.Name = "h_commcode2"
        Me.h_commcode2.Size = New System.Drawing.Size(28, 28)
        Me.h_commcode2.TabIndex = 435
        Me.h_commcode2.TabStop = False
        Me.h_commcode2.Text = ">"
        Me.h_commcode2.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(117, 205)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(157, 17)
        Me.Label19.TabIndex = 436
        Me.Label19.Text = "2nd Comm Expense A/c"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'commcode2
        '
        Me.commcode2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.commcode2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.commcode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commcode2.Location = New System.Drawing.Point(285, 205)
        Me.commcode2.Margin = New System.Windows.Forms.Padding(4)
        Me.commcode2.MaxLength = 0
        Me.commcode2.Name = "commcode2"
        Me.commcode2.Size = New System.Drawing.Size(149, 26)
        Me.commcode2.TabIndex = 434
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(82, 531)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 17)
        Me.Label16.TabIndex = 429
        Me.Label16.Text = "Web_PictUrl"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Web_PictUrl
        '
        Me.Web_PictUrl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Web_PictUrl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Web_PictUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Web_PictUrl.Location = New System.Drawing.Point(182, 527)
        Me.Web_PictUrl.Margin = New System.Windows.Forms.Padding(4)
        Me.Web_PictUrl.MaxLength = 0
        Me.Web_PictUrl.Name = "Web_PictUrl"
        Me.Web_PictUrl.Size = New System.Drawing.Size(531, 26)
        Me.Web_PictUrl.TabIndex = 428
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(26, 496)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 17)
        Me.Label17.TabIndex = 427
        Me.Label17.Text = "FTP_Password_items"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_Password_items
        '
        Me.FTP_Password_items.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_Password_items.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_Password_items.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_Password_items.Location = New System.Drawing.Point(182, 492)
        Me.FTP_Password_items.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_Password_items.MaxLength = 0
        Me.FTP_Password_items.Name = "FTP_Password_items"
        Me.FTP_Password_items.Size = New System.Drawing.Size(531, 26)
        Me.FTP_Password_items.TabIndex = 426
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 462)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 17)
        Me.Label18.TabIndex = 425
        Me.Label18.Text = "FTP_UserName_items"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_UserName_items
        '
        Me.FTP_UserName_items.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_UserName_items.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_UserName_items.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_UserName_items.Location = New System.Drawing.Point(182, 458)
        Me.FTP_UserName_items.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_UserName_items.MaxLength = 0
        Me.FTP_UserName_items.Name = "FTP_UserName_items"
        Me.FTP_UserName_items.Size = New System.Drawing.Size(531, 26)
        Me.FTP_UserName_items.TabIndex = 424
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 421)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(149, 17)
        Me.Label15.TabIndex = 423
        Me.Label15.Text = "FTP_HostName_items"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_HostName_items
        '
        Me.FTP_HostName_items.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_HostName_items.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_HostName_items.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_HostName_items.Location = New System.Drawing.Point(182, 417)
        Me.FTP_HostName_items.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_HostName_items.MaxLength = 0
        Me.FTP_HostName_items.Name = "FTP_HostName_items"
        Me.FTP_HostName_items.Size = New System.Drawing.Size(531, 26)
        Me.FTP_HostName_items.TabIndex = 422
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(66, 387)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 421
        Me.Label14.Text = "FTP_Password"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_Password
        '
        Me.FTP_Password.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_Password.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_Password.Location = New System.Drawing.Point(182, 383)
        Me.FTP_Password.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_Password.MaxLength = 0
        Me.FTP_Password.Name = "FTP_Password"
        Me.FTP_Password.Size = New System.Drawing.Size(531, 26)
        Me.FTP_Password.TabIndex = 420
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(61, 352)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 17)
        Me.Label13.TabIndex = 419
        Me.Label13.Text = "FTP_UserName"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_UserName
        '
        Me.FTP_UserName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_UserName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_UserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_UserName.Location = New System.Drawing.Point(182, 348)
        Me.FTP_UserName.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_UserName.MaxLength = 0
        Me.FTP_UserName.Name = "FTP_UserName"
        Me.FTP_UserName.Size = New System.Drawing.Size(531, 26)
        Me.FTP_UserName.TabIndex = 418
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(61, 318)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 17)
        Me.Label12.TabIndex = 417
        Me.Label12.Text = "FTP_HostName"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FTP_HostName
        '
        Me.FTP_HostName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FTP_HostName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FTP_HostName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FTP_HostName.Location = New System.Drawing.Point(182, 314)
        Me.FTP_HostName.Margin = New System.Windows.Forms.Padding(4)
        Me.FTP_HostName.MaxLength = 0
        Me.FTP_HostName.Name = "FTP_HostName"
        Me.FTP_HostName.Size = New System.Drawing.Size(531, 26)
        Me.FTP_HostName.TabIndex = 416
        '
        'h_commcode
        '
        Me.h_commcode.BackColor = System.Drawing.Color.DarkGray
        Me.h_commcode.Location = New System.Drawing.Point(438, 164)
        Me.h_commcode.Margin = New System.Windows.Forms.Padding(4)
        Me.h_commcode.Name = "h_commcode"
        Me.h_commcode.Size = New System.Drawing.Size(28, 28)
        Me.h_commcode.TabIndex = 414
        Me.h_commcode.TabStop = False
        Me.h_commcode.Text = ">"
        Me.h_commcode.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(149, 168)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 17)
        Me.Label11.TabIndex = 415
        Me.Label11.Text = "Default Commission"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'commcode
        '
        Me.commcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.commcode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.commcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commcode.Location = New System.Drawing.Point(285, 164)
        Me.commcode.Margin = New System.Windows.Forms.Padding(4)
        Me.commcode.MaxLength = 0
        Me.commcode.Name = "commcode"
        Me.commcode.Size = New System.Drawing.Size(149, 26)
        Me.commcode.TabIndex = 413
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(27, 131)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(250, 17)
        Me.Label10.TabIndex = 412
        Me.Label10.Text = "Max Discount Limit for Retail Branches"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'retaildisclimit
        '
        Me.retaildisclimit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.retaildisclimit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.retaildisclimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retaildisclimit.Location = New System.Drawing.Point(285, 125)
        Me.retaildisclimit.Margin = New System.Windows.Forms.Padding(4)
        Me.retaildisclimit.MaxLength = 0
        Me.retaildisclimit.Name = "retaildisclimit"
        Me.retaildisclimit.Size = New System.Drawing.Size(115, 26)
        Me.retaildisclimit.TabIndex = 411
        '
        'SMSInvAmnt
        '
        Me.SMSInvAmnt.AutoSize = True
        Me.SMSInvAmnt.BackColor = System.Drawing.Color.Transparent
        Me.SMSInvAmnt.Location = New System.Drawing.Point(689, 111)
        Me.SMSInvAmnt.Margin = New System.Windows.Forms.Padding(4)
        Me.SMSInvAmnt.Name = "SMSInvAmnt"
        Me.SMSInvAmnt.Size = New System.Drawing.Size(197, 21)
        Me.SMSInvAmnt.TabIndex = 409
        Me.SMSInvAmnt.Text = "SMS Show Invoice Amount"
        Me.SMSInvAmnt.UseVisualStyleBackColor = False
        '
        'SwBrByentry
        '
        Me.SwBrByentry.AutoSize = True
        Me.SwBrByentry.Location = New System.Drawing.Point(771, 272)
        Me.SwBrByentry.Margin = New System.Windows.Forms.Padding(4)
        Me.SwBrByentry.Name = "SwBrByentry"
        Me.SwBrByentry.Size = New System.Drawing.Size(200, 21)
        Me.SwBrByentry.TabIndex = 408
        Me.SwBrByentry.Text = "Switch Branch - Each Entry"
        Me.SwBrByentry.UseVisualStyleBackColor = True
        '
        'SwBrGlobal
        '
        Me.SwBrGlobal.AutoSize = True
        Me.SwBrGlobal.Checked = True
        Me.SwBrGlobal.Location = New System.Drawing.Point(772, 244)
        Me.SwBrGlobal.Margin = New System.Windows.Forms.Padding(4)
        Me.SwBrGlobal.Name = "SwBrGlobal"
        Me.SwBrGlobal.Size = New System.Drawing.Size(172, 21)
        Me.SwBrGlobal.TabIndex = 407
        Me.SwBrGlobal.TabStop = True
        Me.SwBrGlobal.Text = "Switch Branch - Global"
        Me.SwBrGlobal.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(739, 23)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 17)
        Me.Label9.TabIndex = 404
        Me.Label9.Text = "GLOBAL SETTING :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eMailOption
        '
        Me.eMailOption.AutoSize = True
        Me.eMailOption.BackColor = System.Drawing.Color.Transparent
        Me.eMailOption.Location = New System.Drawing.Point(921, 73)
        Me.eMailOption.Margin = New System.Windows.Forms.Padding(4)
        Me.eMailOption.Name = "eMailOption"
        Me.eMailOption.Size = New System.Drawing.Size(109, 21)
        Me.eMailOption.TabIndex = 403
        Me.eMailOption.Text = "eMail Option"
        Me.eMailOption.UseVisualStyleBackColor = False
        '
        'SMSOption
        '
        Me.SMSOption.AutoSize = True
        Me.SMSOption.BackColor = System.Drawing.Color.Transparent
        Me.SMSOption.Location = New System.Drawing.Point(689, 74)
        Me.SMSOption.Margin = New System.Windows.Forms.Padding(4)
        Me.SMSOption.Name = "SMSOption"
        Me.SMSOption.Size = New System.Drawing.Size(105, 21)
        Me.SMSOption.TabIndex = 402
        Me.SMSOption.Text = "SMS Option"
        Me.SMSOption.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(975, 159)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 17)
        Me.Label8.TabIndex = 354
        Me.Label8.Text = "Scale 4 "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(879, 159)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 17)
        Me.Label7.TabIndex = 353
        Me.Label7.Text = "Scale 3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(772, 159)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 17)
        Me.Label6.TabIndex = 352
        Me.Label6.Text = "Scale 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(689, 159)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 17)
        Me.Label5.TabIndex = 351
        Me.Label5.Text = "Scale 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AgePerd4
        '
        Me.AgePerd4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AgePerd4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AgePerd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgePerd4.Location = New System.Drawing.Point(960, 178)
        Me.AgePerd4.Margin = New System.Windows.Forms.Padding(4)
        Me.AgePerd4.MaxLength = 0
        Me.AgePerd4.Name = "AgePerd4"
        Me.AgePerd4.Size = New System.Drawing.Size(91, 26)
        Me.AgePerd4.TabIndex = 350
        '
        'AgePerd3
        '
        Me.AgePerd3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AgePerd3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AgePerd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgePerd3.Location = New System.Drawing.Point(871, 178)
        Me.AgePerd3.Margin = New System.Windows.Forms.Padding(4)
        Me.AgePerd3.MaxLength = 0
        Me.AgePerd3.Name = "AgePerd3"
        Me.AgePerd3.Size = New System.Drawing.Size(80, 26)
        Me.AgePerd3.TabIndex = 349
        '
        'AgePerd2
        '
        Me.AgePerd2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AgePerd2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AgePerd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgePerd2.Location = New System.Drawing.Point(768, 178)
        Me.AgePerd2.Margin = New System.Windows.Forms.Padding(4)
        Me.AgePerd2.MaxLength = 0
        Me.AgePerd2.Name = "AgePerd2"
        Me.AgePerd2.Size = New System.Drawing.Size(91, 26)
        Me.AgePerd2.TabIndex = 348
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(575, 185)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 347
        Me.Label4.Text = "Aging Period :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AgePerd1
        '
        Me.AgePerd1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AgePerd1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AgePerd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgePerd1.Location = New System.Drawing.Point(679, 178)
        Me.AgePerd1.Margin = New System.Windows.Forms.Padding(4)
        Me.AgePerd1.MaxLength = 0
        Me.AgePerd1.Name = "AgePerd1"
        Me.AgePerd1.Size = New System.Drawing.Size(80, 26)
        Me.AgePerd1.TabIndex = 346
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(166, 97)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 17)
        Me.Label3.TabIndex = 345
        Me.Label3.Text = "Default Location"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'defaloca
        '
        Me.defaloca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.defaloca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.defaloca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.defaloca.Location = New System.Drawing.Point(285, 90)
        Me.defaloca.Margin = New System.Windows.Forms.Padding(4)
        Me.defaloca.MaxLength = 0
        Me.defaloca.Name = "defaloca"
        Me.defaloca.Size = New System.Drawing.Size(149, 26)
        Me.defaloca.TabIndex = 344
        '
        'brancode
        '
        Me.brancode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.brancode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.brancode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brancode.Location = New System.Drawing.Point(20, 4)
        Me.brancode.Margin = New System.Windows.Forms.Padding(4)
        Me.brancode.MaxLength = 0
        Me.brancode.Name = "brancode"
        Me.brancode.ReadOnly = True
        Me.brancode.Size = New System.Drawing.Size(53, 23)
        Me.brancode.TabIndex = 343
        Me.brancode.TabStop = False
        '
        'h_bankcode
        '
        Me.h_bankcode.BackColor = System.Drawing.Color.DarkGray
        Me.h_bankcode.Location = New System.Drawing.Point(438, 52)
        Me.h_bankcode.Margin = New System.Windows.Forms.Padding(4)
        Me.h_bankcode.Name = "h_bankcode"
        Me.h_bankcode.Size = New System.Drawing.Size(28, 28)
        Me.h_bankcode.TabIndex = 71
        Me.h_bankcode.TabStop = False
        Me.h_bankcode.Text = ">"
        Me.h_bankcode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(151, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 17)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Default Bank Code"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bankcode
        '
        Me.bankcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.bankcode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.bankcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankcode.Location = New System.Drawing.Point(285, 52)
        Me.bankcode.Margin = New System.Windows.Forms.Padding(4)
        Me.bankcode.MaxLength = 0
        Me.bankcode.Name = "bankcode"
        Me.bankcode.Size = New System.Drawing.Size(149, 26)
        Me.bankcode.TabIndex = 70
        '
        'h_cashcode
        '
        Me.h_cashcode.BackColor = System.Drawing.Color.DarkGray
        Me.h_cashcode.Location = New System.Drawing.Point(438, 17)
        Me.h_cashcode.Margin = New System.Windows.Forms.Padding(4)
        Me.h_cashcode.Name = "h_cashcode"
        Me.h_cashcode.Size = New System.Drawing.Size(28, 28)
        Me.h_cashcode.TabIndex = 68
        Me.h_cashcode.TabStop = False
        Me.h_cashcode.Text = ">"
        Me.h_cashcode.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(151, 24)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 17)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Default Cash Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cashcode
        '
        Me.cashcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cashcode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cashcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashcode.Location = New System.Drawing.Point(285, 17)
        Me.cashcode.Margin = New System.Windows.Forms.Padding(4)
        Me.cashcode.MaxLength = 0
        Me.cashcode.Name = "cashcode"
        Me.cashcode.Size = New System.Drawing.Size(149, 26)
        Me.cashcode.TabIndex = 67
        '
        'h_cartcode
        '
        Me.h_cartcode.BackColor = System.Drawing.Color.DarkGray
        Me.h_cartcode.Location = New System.Drawing.Point(438, 240)
        Me.h_cartcode.Margin = New System.Windows.Forms.Padding(4)
        Me.h_cartcode.Name = "h_cartcode"
        Me.h_cartcode.Size = New System.Drawing.Size(28, 28)
        Me.h_cartcode.TabIndex = 438
        Me.h_cartcode.TabStop = False
        Me.h_cartcode.Text = ">"
        Me.h_cartcode.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(195, 246)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 17)
        Me.Label20.TabIndex = 439
        Me.Label20.Text = "Cartage A/c"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cartcode
        '
        Me.cartcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cartcode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cartcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cartcode.Location = New System.Drawing.Point(285, 240)
        Me.cartcode.Margin = New System.Windows.Forms.Padding(4)
        Me.cartcode.MaxLength = 0
        Me.cartcode.Name = "cartcode"
        Me.cartcode.Size = New System.Drawing.Size(149, 26)
        Me.cartcode.TabIndex = 437
        '
        'ADSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 629)
        Me.Controls.Add(Me.Cntr)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ADSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Configuration"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.Cntr.ResumeLayout(False)
        Me.Cntr.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdRev As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Cntr As System.Windows.Forms.Panel
    Friend WithEvents brancode As System.Windows.Forms.TextBox
    Friend WithEvents h_bankcode As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bankcode As System.Windows.Forms.TextBox
    Friend WithEvents h_cashcode As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cashcode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents defaloca As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AgePerd1 As System.Windows.Forms.TextBox
    Friend WithEvents AgePerd4 As System.Windows.Forms.TextBox
    Friend WithEvents AgePerd3 As System.Windows.Forms.TextBox
    Friend WithEvents AgePerd2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SMSOption As System.Windows.Forms.CheckBox
    Friend WithEvents eMailOption As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SwBrByentry As System.Windows.Forms.RadioButton
    Friend WithEvents SwBrGlobal As System.Windows.Forms.RadioButton
    Friend WithEvents SMSInvAmnt As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents retaildisclimit As System.Windows.Forms.TextBox
    Friend WithEvents h_commcode As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents commcode As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FTP_HostName_items As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FTP_Password As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FTP_UserName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FTP_HostName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Web_PictUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FTP_Password_items As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FTP_UserName_items As System.Windows.Forms.TextBox
    Friend WithEvents h_commcode2 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents commcode2 As System.Windows.Forms.TextBox
    Friend WithEvents h_cartcode As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cartcode As System.Windows.Forms.TextBox
#End Region
End Class
