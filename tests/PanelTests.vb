''' <summary>
''' Drives each panel as a host and a user would: New, SetKernel, then the inner controls.
''' </summary>
Public Class PanelTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts with an empty log.
    ''' </summary>
    Private ReadOnly m_log As New List(Of String)

    Private Function NewPicto() As UCButLibPicto
        Dim panel As New UCButLibPicto()
        ' SetKernel runs before any handler is attached, so events it may raise while filling the
        ' lists are never logged. The log then holds only what the test itself triggers.
        panel.SetKernel(New CLMKernel())
        AddHandler panel.SettingChanged, Sub() Me.m_log.Add("Setting")
        ' The index is kept in the entry, so selecting entry 4 logs "Icon 4".
        AddHandler panel.IconChanged, Sub(idx) Me.m_log.Add("Icon " & idx)
        AddHandler panel.Setting1Changed, Sub() Me.m_log.Add("Setting1")
        AddHandler panel.Setting2Changed, Sub() Me.m_log.Add("Setting2")
        AddHandler panel.BeginPalette1Changed, Sub() Me.m_log.Add("Begin1")
        AddHandler panel.BeginPalette2Changed, Sub() Me.m_log.Add("Begin2")
        AddHandler panel.EndPalette1Changed, Sub() Me.m_log.Add("End1")
        AddHandler panel.EndPalette2Changed, Sub() Me.m_log.Add("End2")
        Return panel
    End Function

    Private Function NewStandard() As UCButLibStandard
        Dim panel As New UCButLibStandard()
        panel.SetKernel(New CLMKernel())
        AddHandler panel.SettingChanged, Sub() Me.m_log.Add("Setting")
        AddHandler panel.Setting1Changed, Sub() Me.m_log.Add("Setting1")
        AddHandler panel.Setting2Changed, Sub() Me.m_log.Add("Setting2")
        AddHandler panel.BeginPalette1Changed, Sub() Me.m_log.Add("Begin1")
        AddHandler panel.BeginPalette2Changed, Sub() Me.m_log.Add("Begin2")
        AddHandler panel.EndPalette1Changed, Sub() Me.m_log.Add("End1")
        AddHandler panel.EndPalette2Changed, Sub() Me.m_log.Add("End2")
        Return panel
    End Function

    Private Shared Function Find(ByVal panel As Control, ByVal name As String) As Control
        ' Searches nested controls too. Indexing with (0) throws if no control has that name.
        Return panel.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub PanelsOpenWithTheirListsFilled()
        Dim picto As UCButLibPicto = Me.NewPicto()
        ' ImageListPicto is not public, so it is read through reflection.
        Dim pictures As ImageList = GetType(UCButLibPicto).GetProperty("ImageListPicto", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(picto)
        ' 18 entries and 18 images means there is one picture for each icon entry.
        Assert.Equal(18, picto.cboIcon.Items.Count)
        Assert.Equal(18, pictures.Images.Count)
        Assert.Equal(3, picto.cboEffect.Items.Count)
        Dim standard As UCButLibStandard = Me.NewStandard()
        Assert.Equal(3, standard.cboColoration.Items.Count)
        Assert.Equal(3, standard.cboEffect.Items.Count)
    End Sub

    <Fact>
    Public Sub PictoRelaysIconAndEffectChoices()
        Dim picto As UCButLibPicto = Me.NewPicto()
        picto.cboIcon.SelectedIndex = 4
        picto.cboEffect.SelectedIndex = 2
        ' Selecting an icon logs "Setting" before "Icon 4". Choosing an effect logs only
        ' "Setting".
        Assert.Equal({"Setting", "Icon 4", "Setting"}, Me.m_log)
    End Sub

    ''' <summary>
    ''' Matches the ByRef signature of UseRaisedIcon. It logs the index it receives, then writes 7
    ''' back to the panel.
    ''' </summary>
    Private Sub OnUseRaisedIcon(ByRef idx As Integer)
        Me.m_log.Add("Raised " & idx)
        idx = 7
    End Sub

    <Fact>
    Public Sub PictoUseRaisedIconTakesTheHandlersIndexAndLocksTheIconList()
        Dim picto As UCButLibPicto = Me.NewPicto()
        picto.cboIcon.SelectedIndex = 2
        AddHandler picto.UseRaisedIcon, AddressOf Me.OnUseRaisedIcon
        ' Checking the box sends the current index 2 to the handler, which returns 7. The panel
        ' then logs "Setting" and selects entry 7, which logs "Icon 7".
        picto.chkUseRaised.Checked = True
        Assert.Equal({"Setting", "Icon 2", "Raised 2", "Setting", "Icon 7"}, Me.m_log)
        Assert.Equal(7, picto.cboIcon.SelectedIndex)
        ' While the box is checked, both the icon list and Label40 are disabled. Unchecking it
        ' enables both again.
        Assert.False(picto.cboIcon.Enabled)
        Assert.False(Find(picto, "Label40").Enabled)
        picto.chkUseRaised.Checked = False
        Assert.True(picto.cboIcon.Enabled)
        Assert.True(Find(picto, "Label40").Enabled)
    End Sub

    ''' <summary>
    ''' Raises the icon list's DrawItem for one entry onto a bitmap and returns the colours drawn.
    ''' </summary>
    Private Shared Function DrawIcon(ByVal picto As UCButLibPicto, ByVal index As Integer) As HashSet(Of Integer)
        Dim colours As New HashSet(Of Integer)
        ' The bitmap is 160 by 26, the same size as the rectangle handed to DrawItemEventArgs, so
        ' the whole item area is captured.
        Using bmp As New Bitmap(160, 26), g As Graphics = Graphics.FromImage(bmp)
            Dim e As New DrawItemEventArgs(g, picto.cboIcon.Font, New Rectangle(0, 0, 160, 26), index, DrawItemState.None)
            ' OnDrawItem is protected on ComboBox. Invoking it raises DrawItem, so the panel's
            ' handler draws onto g.
            GetType(ComboBox).GetMethod("OnDrawItem", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(picto.cboIcon, {e})
            ' Every pixel's ARGB value goes into the set, so repeated colours collapse into one
            ' element.
            For x As Integer = 0 To bmp.Width - 1
                For y As Integer = 0 To bmp.Height - 1
                    colours.Add(bmp.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
        Return colours
    End Function

    <Fact>
    Public Sub PictoDrawsIconTextInWindowTextAndGreyWhenDisabled()
        Dim picto As UCButLibPicto = Me.NewPicto()
        Dim grey As Integer = Color.FromArgb(192, 192, 192).ToArgb()
        Assert.Contains(SystemColors.WindowText.ToArgb(), DrawIcon(picto, 0))
        ' Index -1 leaves exactly one colour on the bitmap, so the handler draws no text or
        ' picture when there is no entry.
        Assert.Single(DrawIcon(picto, -1))
        ' Disabling the panel switches the text colour to 192,192,192 grey, and WindowText
        ' disappears from the drawing.
        picto.Enabled = False
        Dim disabled As HashSet(Of Integer) = DrawIcon(picto, 0)
        Assert.Contains(grey, disabled)
        Assert.DoesNotContain(SystemColors.WindowText.ToArgb(), disabled)
    End Sub

    ''' <summary>
    ''' Picks a colour in picker 1, opens and closes its palette, then does the same with picker 2.
    ''' </summary>
    Private Sub AssertPickersRelay(ByVal panel As Control)
        For Each n As String In {"1", "2"}
            ' Cleared for each picker, so the check on picker 2 sees only its own events.
            Me.m_log.Clear()
            ' Controls(0) is the picker's inner ComboBox. Selecting entry 2 raises SettingChanged
            ' as long as that entry differs from the picker's Couleur.
            Dim combo As ComboBox = Find(panel, "UcLibColorCombo" & n).Controls(0)
            combo.SelectedIndex = 2
            ' Opening and closing the list is expected to fire DropDown and then DropDownClosed,
            ' which the panel relays as BeginN and EndN.
            combo.DroppedDown = True
            combo.DroppedDown = False
            ' Each picker is relayed under its own number. Picker 1 yields Setting1, Begin1 and
            ' End1, never the panel's plain SettingChanged.
            Assert.Equal({"Setting" & n, "Begin" & n, "End" & n}, Me.m_log)
        Next
    End Sub

    <Fact>
    Public Sub PictoRelaysEachPickerAsItsOwnEvents()
        Me.AssertPickersRelay(Me.NewPicto())
    End Sub

    <Fact>
    Public Sub StandardRelaysEachPickerAsItsOwnEvents()
        Me.AssertPickersRelay(Me.NewStandard())
    End Sub

    <Fact>
    Public Sub StandardRelaysColorationAndEffectChoices()
        Dim standard As UCButLibStandard = Me.NewStandard()
        standard.cboColoration.SelectedIndex = 1
        standard.cboEffect.SelectedIndex = 2
        ' Coloration and effect each raise only the general SettingChanged, with no numbered
        ' event.
        Assert.Equal({"Setting", "Setting"}, Me.m_log)
    End Sub
End Class
