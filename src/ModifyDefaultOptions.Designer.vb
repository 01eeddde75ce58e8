Partial Public Class ModifyDefaultOptions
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

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents tvProjects As System.Windows.Forms.TreeView
    Friend WithEvents tcOptions As System.Windows.Forms.TabControl
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents ttOptions As System.Windows.Forms.ToolTip
    Friend WithEvents cbOptExp As System.Windows.Forms.ComboBox
    Friend WithEvents lblOptExp As System.Windows.Forms.Label
    Friend WithEvents lblOptStr As System.Windows.Forms.Label
    Friend WithEvents cbOptStr As System.Windows.Forms.ComboBox
    Friend WithEvents lblOptCom As System.Windows.Forms.Label
    Friend WithEvents cbOptCom As System.Windows.Forms.ComboBox
    Friend WithEvents lblNmSp As System.Windows.Forms.Label
    Friend WithEvents tbNmSp As System.Windows.Forms.TextBox
    Friend WithEvents lblPrImp As System.Windows.Forms.Label
    Friend WithEvents lbImp As System.Windows.Forms.ListBox
    Friend WithEvents btnRmv As System.Windows.Forms.Button
    Friend WithEvents btnAddImp As System.Windows.Forms.Button
    Friend WithEvents btnUpImp As System.Windows.Forms.Button
    Friend WithEvents lblCompDef As System.Windows.Forms.Label
    Friend WithEvents lblSelTem As System.Windows.Forms.Label
    Friend WithEvents lblWebDes As System.Windows.Forms.Label
    Friend WithEvents lblWebScr As System.Windows.Forms.Label
    Friend WithEvents lblPgLay As System.Windows.Forms.Label
    Friend WithEvents lblTarSchem As System.Windows.Forms.Label
    Friend WithEvents cbPgLay As System.Windows.Forms.ComboBox
    Friend WithEvents cbTarSchem As System.Windows.Forms.ComboBox
    Friend WithEvents lblCliScrLan As System.Windows.Forms.Label
    Friend WithEvents cbCliScrLan As System.Windows.Forms.ComboBox
    Friend WithEvents clbRef As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblDescTxt As System.Windows.Forms.Label
    Friend WithEvents TreeImages As System.Windows.Forms.ImageList

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ModifyDefaultOptions))
        Me.cbOptStr = New System.Windows.Forms.ComboBox()
        Me.lblWebScr = New System.Windows.Forms.Label()
        Me.btnAddImp = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.cbOptExp = New System.Windows.Forms.ComboBox()
        Me.ttOptions = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnUpImp = New System.Windows.Forms.Button()
        Me.btnRmv = New System.Windows.Forms.Button()
        Me.tvProjects = New System.Windows.Forms.TreeView()
        Me.TreeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.lblOptExp = New System.Windows.Forms.Label()
        Me.cbTarSchem = New System.Windows.Forms.ComboBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblPrImp = New System.Windows.Forms.Label()
        Me.lblWebDes = New System.Windows.Forms.Label()
        Me.cbCliScrLan = New System.Windows.Forms.ComboBox()
        Me.cbPgLay = New System.Windows.Forms.ComboBox()
        Me.lblNmSp = New System.Windows.Forms.Label()
        Me.lblOptCom = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lblCliScrLan = New System.Windows.Forms.Label()
        Me.lblTarSchem = New System.Windows.Forms.Label()
        Me.lblPgLay = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lbImp = New System.Windows.Forms.ListBox()
        Me.tbNmSp = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.clbRef = New System.Windows.Forms.CheckedListBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblCompDef = New System.Windows.Forms.Label()
        Me.lblOptStr = New System.Windows.Forms.Label()
        Me.cbOptCom = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblDescTxt = New System.Windows.Forms.Label()
        Me.lblSelTem = New System.Windows.Forms.Label()
        Me.tcOptions = New System.Windows.Forms.TabControl()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tcOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbOptStr
        '
        Me.cbOptStr.DropDownWidth = 121
        Me.cbOptStr.Items.AddRange(New Object() {"On", "Off"})
        Me.cbOptStr.Location = New System.Drawing.Point(176, 108)
        Me.cbOptStr.Name = "cbOptStr"
        Me.cbOptStr.Size = New System.Drawing.Size(121, 21)
        Me.cbOptStr.TabIndex = 4
        Me.cbOptStr.Text = "Not Set"
        '
        'lblWebScr
        '
        Me.lblWebScr.Location = New System.Drawing.Point(24, 136)
        Me.lblWebScr.Name = "lblWebScr"
        Me.lblWebScr.TabIndex = 5
        Me.lblWebScr.Text = "Web Scripting"
        '
        'btnAddImp
        '
        Me.btnAddImp.Enabled = False
        Me.btnAddImp.Location = New System.Drawing.Point(32, 72)
        Me.btnAddImp.Name = "btnAddImp"
        Me.btnAddImp.TabIndex = 2
        Me.btnAddImp.Text = "&Add Import"
        Me.ttOptions.SetToolTip(Me.btnAddImp, "Add namespace to list of imports")
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(704, 400)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "&Close"
        '
        'cbOptExp
        '
        Me.cbOptExp.DropDownWidth = 121
        Me.cbOptExp.Items.AddRange(New Object() {"On", "Off"})
        Me.cbOptExp.Location = New System.Drawing.Point(176, 72)
        Me.cbOptExp.Name = "cbOptExp"
        Me.cbOptExp.Size = New System.Drawing.Size(121, 21)
        Me.cbOptExp.TabIndex = 2
        Me.cbOptExp.Text = "Not Set"
        '
        'btnUpImp
        '
        Me.btnUpImp.Enabled = False
        Me.btnUpImp.Location = New System.Drawing.Point(112, 72)
        Me.btnUpImp.Name = "btnUpImp"
        Me.btnUpImp.TabIndex = 3
        Me.btnUpImp.Text = "&Update"
        Me.ttOptions.SetToolTip(Me.btnUpImp, "Replace selected namespace")
        '
        'btnRmv
        '
        Me.btnRmv.Enabled = False
        Me.btnRmv.Location = New System.Drawing.Point(32, 304)
        Me.btnRmv.Name = "btnRmv"
        Me.btnRmv.TabIndex = 6
        Me.btnRmv.Text = "Re&move"
        Me.ttOptions.SetToolTip(Me.btnRmv, "Remove selected namespace")
        '
        'tvProjects
        '
        Me.tvProjects.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvProjects.HideSelection = False
        Me.tvProjects.ImageList = Me.TreeImages
        Me.tvProjects.Location = New System.Drawing.Point(8, 40)
        Me.tvProjects.Name = "tvProjects"
        Me.tvProjects.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Visual Basic Projects")})
        Me.tvProjects.Size = New System.Drawing.Size(216, 344)
        Me.tvProjects.TabIndex = 1
        Me.ttOptions.SetToolTip(Me.tvProjects, "Select a Project to Modify")
        '
        'TreeImages
        '
        Me.TreeImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.TreeImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.TreeImages.ImageStream = CType(resources.GetObject("TreeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnRestore
        '
        Me.btnRestore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRestore.Location = New System.Drawing.Point(656, 8)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(112, 24)
        Me.btnRestore.TabIndex = 5
        Me.btnRestore.Text = "&Reset Defaults"
        Me.ttOptions.SetToolTip(Me.btnRestore, "Reset project to Microsoft Defaults")
        '
        'lblOptExp
        '
        Me.lblOptExp.Location = New System.Drawing.Point(48, 72)
        Me.lblOptExp.Name = "lblOptExp"
        Me.lblOptExp.TabIndex = 1
        Me.lblOptExp.Text = "Option &Explicit:"
        Me.lblOptExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTarSchem
        '
        Me.cbTarSchem.DropDownWidth = 248
        Me.cbTarSchem.Items.AddRange(New Object() {"Internet Explorer 5.0", "Navigator 4.0", "Internet Explorer 3.2 & Navigator 3.0"})
        Me.cbTarSchem.Location = New System.Drawing.Point(232, 80)
        Me.cbTarSchem.Name = "cbTarSchem"
        Me.cbTarSchem.Size = New System.Drawing.Size(248, 21)
        Me.cbTarSchem.TabIndex = 4
        Me.cbTarSchem.Text = "Not Set"
        '
        'lblDescription
        '
        Me.lblDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDescription.Location = New System.Drawing.Point(16, 392)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(64, 23)
        Me.lblDescription.TabIndex = 6
        Me.lblDescription.Text = "Description:"
        '
        'lblPrImp
        '
        Me.lblPrImp.Location = New System.Drawing.Point(32, 120)
        Me.lblPrImp.Name = "lblPrImp"
        Me.lblPrImp.TabIndex = 4
        Me.lblPrImp.Text = "&Project imports:"
        '
        'lblWebDes
        '
        Me.lblWebDes.Location = New System.Drawing.Point(24, 24)
        Me.lblWebDes.Name = "lblWebDes"
        Me.lblWebDes.TabIndex = 0
        Me.lblWebDes.Text = "Web Designers"
        '
        'cbCliScrLan
        '
        Me.cbCliScrLan.DropDownWidth = 144
        Me.cbCliScrLan.Items.AddRange(New Object() {"JScript", "VBScript"})
        Me.cbCliScrLan.Location = New System.Drawing.Point(24, 184)
        Me.cbCliScrLan.Name = "cbCliScrLan"
        Me.cbCliScrLan.Size = New System.Drawing.Size(144, 21)
        Me.cbCliScrLan.TabIndex = 7
        Me.cbCliScrLan.Text = "Not Set"
        '
        'cbPgLay
        '
        Me.cbPgLay.DropDownWidth = 144
        Me.cbPgLay.Items.AddRange(New Object() {"Grid", "Flow"})
        Me.cbPgLay.Location = New System.Drawing.Point(24, 80)
        Me.cbPgLay.Name = "cbPgLay"
        Me.cbPgLay.Size = New System.Drawing.Size(144, 21)
        Me.cbPgLay.TabIndex = 2
        Me.cbPgLay.Text = "Not Set"
        '
        'lblNmSp
        '
        Me.lblNmSp.Location = New System.Drawing.Point(32, 24)
        Me.lblNmSp.Name = "lblNmSp"
        Me.lblNmSp.TabIndex = 0
        Me.lblNmSp.Text = "&Namespace:"
        '
        'lblOptCom
        '
        Me.lblOptCom.Location = New System.Drawing.Point(48, 144)
        Me.lblOptCom.Name = "lblOptCom"
        Me.lblOptCom.TabIndex = 5
        Me.lblOptCom.Text = "Option C&ompare:"
        Me.lblOptCom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbCliScrLan, Me.lblCliScrLan, Me.cbTarSchem, Me.cbPgLay, Me.lblTarSchem, Me.lblPgLay, Me.lblWebScr, Me.lblWebDes})
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(536, 360)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Designer Defaults"
        '
        'lblCliScrLan
        '
        Me.lblCliScrLan.Location = New System.Drawing.Point(24, 168)
        Me.lblCliScrLan.Name = "lblCliScrLan"
        Me.lblCliScrLan.Size = New System.Drawing.Size(128, 23)
        Me.lblCliScrLan.TabIndex = 6
        Me.lblCliScrLan.Text = "Cli&ent script language:"
        '
        'lblTarSchem
        '
        Me.lblTarSchem.Location = New System.Drawing.Point(232, 64)
        Me.lblTarSchem.Name = "lblTarSchem"
        Me.lblTarSchem.TabIndex = 3
        Me.lblTarSchem.Text = "&Target schema:"
        '
        'lblPgLay
        '
        Me.lblPgLay.Location = New System.Drawing.Point(24, 64)
        Me.lblPgLay.Name = "lblPgLay"
        Me.lblPgLay.TabIndex = 1
        Me.lblPgLay.Text = "Page la&yout:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnUpImp, Me.btnAddImp, Me.btnRmv, Me.lbImp, Me.lblPrImp, Me.tbNmSp, Me.lblNmSp})
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(536, 360)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Imports"
        '
        'lbImp
        '
        Me.lbImp.Location = New System.Drawing.Point(32, 144)
        Me.lbImp.Name = "lbImp"
        Me.lbImp.Size = New System.Drawing.Size(456, 147)
        Me.lbImp.TabIndex = 5
        '
        'tbNmSp
        '
        Me.tbNmSp.Location = New System.Drawing.Point(32, 48)
        Me.tbNmSp.Name = "tbNmSp"
        Me.tbNmSp.Size = New System.Drawing.Size(456, 20)
        Me.tbNmSp.TabIndex = 1
        Me.tbNmSp.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.clbRef})
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(536, 360)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "References"
        '
        'clbRef
        '
        Me.clbRef.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbRef.CheckOnClick = True
        Me.clbRef.Location = New System.Drawing.Point(8, 12)
        Me.clbRef.Name = "clbRef"
        Me.clbRef.Size = New System.Drawing.Size(520, 319)
        Me.clbRef.Sorted = True
        Me.clbRef.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCompDef, Me.lblOptExp, Me.cbOptExp, Me.lblOptStr, Me.cbOptStr, Me.lblOptCom, Me.cbOptCom})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(536, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Build"
        '
        'lblCompDef
        '
        Me.lblCompDef.Location = New System.Drawing.Point(16, 24)
        Me.lblCompDef.Name = "lblCompDef"
        Me.lblCompDef.TabIndex = 0
        Me.lblCompDef.Text = "Compiler Defaults"
        '
        'lblOptStr
        '
        Me.lblOptStr.Location = New System.Drawing.Point(48, 108)
        Me.lblOptStr.Name = "lblOptStr"
        Me.lblOptStr.TabIndex = 3
        Me.lblOptStr.Text = "Option S&trict:"
        Me.lblOptStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbOptCom
        '
        Me.cbOptCom.DropDownWidth = 121
        Me.cbOptCom.Items.AddRange(New Object() {"Binary", "Text"})
        Me.cbOptCom.Location = New System.Drawing.Point(176, 144)
        Me.cbOptCom.Name = "cbOptCom"
        Me.cbOptCom.Size = New System.Drawing.Size(121, 21)
        Me.cbOptCom.TabIndex = 6
        Me.cbOptCom.Text = "Not Set"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(608, 400)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "&Save"
        '
        'lblDescTxt
        '
        Me.lblDescTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDescTxt.Location = New System.Drawing.Point(88, 392)
        Me.lblDescTxt.Name = "lblDescTxt"
        Me.lblDescTxt.Size = New System.Drawing.Size(488, 32)
        Me.lblDescTxt.TabIndex = 7
        '
        'lblSelTem
        '
        Me.lblSelTem.Location = New System.Drawing.Point(8, 24)
        Me.lblSelTem.Name = "lblSelTem"
        Me.lblSelTem.Size = New System.Drawing.Size(152, 23)
        Me.lblSelTem.TabIndex = 0
        Me.lblSelTem.Text = "Select Template to Modify:"
        '
        'tcOptions
        '
        Me.tcOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage3, Me.TabPage2, Me.TabPage4})
        Me.tcOptions.Location = New System.Drawing.Point(232, 16)
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        Me.tcOptions.Size = New System.Drawing.Size(544, 368)
        Me.tcOptions.TabIndex = 2
        '
        'ModifyDefaultOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 429)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDescTxt, Me.lblDescription, Me.tvProjects, Me.lblSelTem, Me.btnSave, Me.btnClose, Me.btnRestore, Me.tcOptions})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 456)
        Me.Name = "ModifyDefaultOptions"
        Me.Text = "Modify Default Options"
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tcOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
