' Stand-in for LMWebCreatorKernelRes9.UCLibColorCombo, the colour picker of the program's other library:
' a drop-down list of a few palette colours, with only the members that the panels use.
Namespace LMWebCreatorKernelRes9
    Public Class UCLibColorCombo
        Inherits UserControl

        Public Event SettingChanged()
        Public Event BeginPaletteChanged()
        Public Event EndPaletteChanged()

        Private WithEvents cboColor As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
        Private m_kernel As LMHypKernelWrp9.CLMKernel
        Private m_comboOffsetX As Integer

        Public Property CheckBoxTrans As Boolean
        Public Property HideTrans As Boolean
        Public Property LabelOffsetX As Integer
        Public Property NoPalette As Boolean
        Public Property TransText As String
        Public Property Couleur As String

        Public Sub New()
            Me.Controls.Add(Me.cboColor)
        End Sub

        ''' <summary>
        ''' The list starts ComboOffsetX pixels from the left and fills the rest of the width.
        ''' </summary>
        Public Property ComboOffsetX() As Integer
            Get
                Return Me.m_comboOffsetX
            End Get
            Set(ByVal value As Integer)
                Me.m_comboOffsetX = value
                Me.cboColor.SetBounds(value, 0, Me.Width - value, Me.cboColor.Height)
            End Set
        End Property

        ''' <summary>
        ''' Keeps the kernel, fills the list with the palette colours and selects Couleur's entry.
        ''' </summary>
        Public Sub Init(ByVal kernel As LMHypKernelWrp9.CLMKernel)
            Me.m_kernel = kernel
            Me.cboColor.Items.Clear()
            For i As Integer = 1 To 4
                Me.cboColor.Items.Add("GlobalColor" & i)
            Next
            Me.cboColor.SelectedItem = Me.Couleur
        End Sub

        ''' <summary>
        ''' A colour other than Couleur becomes Couleur and raises SettingChanged.
        ''' </summary>
        Private Sub cboColor_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboColor.SelectedIndexChanged
            If Me.cboColor.SelectedItem Is Nothing OrElse Me.cboColor.SelectedItem = Me.Couleur Then Return
            Me.Couleur = Me.cboColor.SelectedItem
            RaiseEvent SettingChanged()
        End Sub

        Private Sub cboColor_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cboColor.DropDown
            RaiseEvent BeginPaletteChanged()
        End Sub

        Private Sub cboColor_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cboColor.DropDownClosed
            RaiseEvent EndPaletteChanged()
        End Sub
    End Class
End Namespace
