<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCButLibStandard
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Public WithEvents cboColoration As System.Windows.Forms.ComboBox
    Public WithEvents cboEffect As System.Windows.Forms.ComboBox
    Friend WithEvents UcLibColorCombo1 As Global.LMWebCreatorKernelRes9.UCLibColorCombo
    Friend WithEvents UcLibColorCombo2 As Global.LMWebCreatorKernelRes9.UCLibColorCombo

    ' REMARQUE : la procédure suivante est requise pour le Concepteur Windows Form
    ' Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    ' Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCButLibStandard))
        Me.panMain = New System.Windows.Forms.Panel
        Me.UcLibColorCombo2 = New Global.LMWebCreatorKernelRes9.UCLibColorCombo
        Me.UcLibColorCombo1 = New Global.LMWebCreatorKernelRes9.UCLibColorCombo
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboColoration = New System.Windows.Forms.ComboBox
        Me.cboEffect = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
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
        Me.panMain.Controls.Add(Me.Label6)
        Me.panMain.Controls.Add(Me.cboColoration)
        Me.panMain.Controls.Add(Me.cboEffect)
        Me.panMain.Controls.Add(Me.Label7)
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
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'cboColoration
        '
        Me.cboColoration.AccessibleDescription = Nothing
        Me.cboColoration.AccessibleName = Nothing
        resources.ApplyResources(Me.cboColoration, "cboColoration")
        Me.cboColoration.BackgroundImage = Nothing
        Me.cboColoration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColoration.Font = Nothing
        Me.cboColoration.Items.AddRange(New Object() {resources.GetString("cboColoration.Items"), resources.GetString("cboColoration.Items1"), resources.GetString("cboColoration.Items2")})
        Me.cboColoration.Name = "cboColoration"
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
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'UCButLibStandard
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.panMain)
        Me.Name = "UCButLibStandard"
        Me.panMain.ResumeLayout(False)
        Me.panMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
