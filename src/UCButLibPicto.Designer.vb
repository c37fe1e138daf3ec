<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class UCButLibPicto
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCButLibPicto))
        Me.panMain = New System.Windows.Forms.Panel
        Me.UcLibColorCombo2 = New LMWebCreatorKernelRes9.UCLibColorCombo
        Me.UcLibColorCombo1 = New LMWebCreatorKernelRes9.UCLibColorCombo
        Me.chkUseRaised = New System.Windows.Forms.CheckBox
        Me.cboIcon = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.cboEffect = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPicto = New System.Windows.Forms.ImageList(Me.components)
        Me.panMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'panMain
        '
        Me.panMain.AccessibleDescription = Nothing
        Me.panMain.AccessibleName = Nothing
        resources.ApplyResources(Me.panMain, "panMain")
        Me.panMain.BackColor = System.Drawing.Color.Transparent
        Me.panMain.BackgroundImage = Nothing
        Me.panMain.Controls.Add(Me.UcLibColorCombo2)
        Me.panMain.Controls.Add(Me.UcLibColorCombo1)
        Me.panMain.Controls.Add(Me.chkUseRaised)
        Me.panMain.Controls.Add(Me.cboIcon)
        Me.panMain.Controls.Add(Me.Label40)
        Me.panMain.Controls.Add(Me.cboEffect)
        Me.panMain.Controls.Add(Me.Label45)
        Me.panMain.Font = Nothing
        Me.panMain.Name = "panMain"
        '
        'UcLibColorCombo2
        '
        Me.UcLibColorCombo2.AccessibleDescription = Nothing
        Me.UcLibColorCombo2.AccessibleName = Nothing
        resources.ApplyResources(Me.UcLibColorCombo2, "UcLibColorCombo2")
        Me.UcLibColorCombo2.BackgroundImage = Nothing
        Me.UcLibColorCombo2.CheckBoxTrans = False
        Me.UcLibColorCombo2.ComboOffsetX = 70
        Me.UcLibColorCombo2.Couleur = "GlobalColor1"
        Me.UcLibColorCombo2.HideTrans = False
        Me.UcLibColorCombo2.LabelOffsetX = 0
        Me.UcLibColorCombo2.MaximumSize = New System.Drawing.Size(1000, 22)
        Me.UcLibColorCombo2.MinimumSize = New System.Drawing.Size(20, 22)
        Me.UcLibColorCombo2.Name = "UcLibColorCombo2"
        Me.UcLibColorCombo2.NoPalette = False
        Me.UcLibColorCombo2.TransText = Nothing
        '
        'UcLibColorCombo1
        '
        Me.UcLibColorCombo1.AccessibleDescription = Nothing
        Me.UcLibColorCombo1.AccessibleName = Nothing
        resources.ApplyResources(Me.UcLibColorCombo1, "UcLibColorCombo1")
        Me.UcLibColorCombo1.BackgroundImage = Nothing
        Me.UcLibColorCombo1.CheckBoxTrans = False
        Me.UcLibColorCombo1.ComboOffsetX = 70
        Me.UcLibColorCombo1.Couleur = "GlobalColor1"
        Me.UcLibColorCombo1.HideTrans = False
        Me.UcLibColorCombo1.LabelOffsetX = 0
        Me.UcLibColorCombo1.MaximumSize = New System.Drawing.Size(1000, 22)
        Me.UcLibColorCombo1.MinimumSize = New System.Drawing.Size(20, 22)
        Me.UcLibColorCombo1.Name = "UcLibColorCombo1"
        Me.UcLibColorCombo1.NoPalette = False
        Me.UcLibColorCombo1.TransText = Nothing
        '
        'chkUseRaised
        '
        Me.chkUseRaised.AccessibleDescription = Nothing
        Me.chkUseRaised.AccessibleName = Nothing
        resources.ApplyResources(Me.chkUseRaised, "chkUseRaised")
        Me.chkUseRaised.BackgroundImage = Nothing
        Me.chkUseRaised.Font = Nothing
        Me.chkUseRaised.Name = "chkUseRaised"
        '
        'cboIcon
        '
        Me.cboIcon.AccessibleDescription = Nothing
        Me.cboIcon.AccessibleName = Nothing
        resources.ApplyResources(Me.cboIcon, "cboIcon")
        Me.cboIcon.BackgroundImage = Nothing
        Me.cboIcon.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboIcon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIcon.Font = Nothing
        Me.cboIcon.Items.AddRange(New Object() {resources.GetString("cboIcon.Items"), resources.GetString("cboIcon.Items1"), resources.GetString("cboIcon.Items2"), resources.GetString("cboIcon.Items3"), resources.GetString("cboIcon.Items4"), resources.GetString("cboIcon.Items5"), resources.GetString("cboIcon.Items6"), resources.GetString("cboIcon.Items7"), resources.GetString("cboIcon.Items8"), resources.GetString("cboIcon.Items9"), resources.GetString("cboIcon.Items10"), resources.GetString("cboIcon.Items11"), resources.GetString("cboIcon.Items12"), resources.GetString("cboIcon.Items13"), resources.GetString("cboIcon.Items14"), resources.GetString("cboIcon.Items15"), resources.GetString("cboIcon.Items16"), resources.GetString("cboIcon.Items17")})
        Me.cboIcon.Name = "cboIcon"
        '
        'Label40
        '
        Me.Label40.AccessibleDescription = Nothing
        Me.Label40.AccessibleName = Nothing
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Font = Nothing
        Me.Label40.Name = "Label40"
        '
        'cboEffect
        '
        Me.cboEffect.AccessibleDescription = Nothing
        Me.cboEffect.AccessibleName = Nothing
        resources.ApplyResources(Me.cboEffect, "cboEffect")
        Me.cboEffect.BackgroundImage = Nothing
        Me.cboEffect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEffect.Font = Nothing
        Me.cboEffect.Items.AddRange(New Object() {resources.GetString("cboEffect.Items"), resources.GetString("cboEffect.Items1"), resources.GetString("cboEffect.Items2")})
        Me.cboEffect.Name = "cboEffect"
        '
        'Label45
        '
        Me.Label45.AccessibleDescription = Nothing
        Me.Label45.AccessibleName = Nothing
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Font = Nothing
        Me.Label45.Name = "Label45"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'ImageListPicto
        '
        Me.ImageListPicto.ImageStream = CType(resources.GetObject("ImageListPicto.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPicto.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPicto.Images.SetKeyName(0, "02_01_01_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(1, "02_01_02_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(2, "02_01_03_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(3, "02_01_04_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(4, "02_01_05_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(5, "02_01_06_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(6, "02_01_07_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(7, "02_01_08_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(8, "02_01_09_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(9, "02_01_10_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(10, "02_01_11_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(11, "02_01_12_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(12, "02_01_13_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(13, "02_01_14_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(14, "02_01_15_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(15, "02_01_16_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(16, "02_01_17_01.bmp")
        Me.ImageListPicto.Images.SetKeyName(17, "02_01_18_01.bmp")
        '
        'UCButLibPicto
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.panMain)
        Me.Name = "UCButLibPicto"
        Me.panMain.ResumeLayout(False)
        Me.panMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents cboIcon As System.Windows.Forms.ComboBox
    Public WithEvents cboEffect As System.Windows.Forms.ComboBox
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents UcLibColorCombo1 As LMWebCreatorKernelRes9.UCLibColorCombo
    Friend WithEvents UcLibColorCombo2 As LMWebCreatorKernelRes9.UCLibColorCombo
    Friend WithEvents ImageListPicto As System.Windows.Forms.ImageList
    Public WithEvents chkUseRaised As System.Windows.Forms.CheckBox
End Class
