''' <summary>
''' Does a host's part: shows both panels side by side, hands each the kernel and the preview data, and
''' writes every event of both panels to the console.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can bind to each panel's events
    ''' without AddHandler calls.
    ''' </summary>
    Private WithEvents picto As New UCButLibPicto()
    Private WithEvents standard As New UCButLibStandard()

    Public Shared Sub Main()
        ' Runs the message loop until this form closes, so the form lives for the whole life of
        ' the program.
        Application.Run(New ExampleForm())
    End Sub

    Public Sub New()
        Me.Text = "LMWebCreatorButtonLibRes9"
        ' The second panel starts 250 pixels to the right of the first one, and both sit 5 pixels
        ' below the top edge.
        Me.ClientSize = New Size(500, 154)
        Me.picto.Location = New Point(5, 5)
        Me.standard.Location = New Point(255, 5)
        Me.Controls.Add(Me.picto)
        Me.Controls.Add(Me.standard)
        ' Each panel is given its own kernel and its own SrcMask instead of sharing one, in the
        ' same order the tests use: New, then SetKernel.
        Me.picto.SetKernel(New CLMKernel())
        Me.picto.SetPreviewData(New SrcMask())
        Me.standard.SetKernel(New CLMKernel())
        Me.standard.SetPreviewData(New SrcMask())
    End Sub

    ''' <summary>
    ''' Every handler only writes a line to the console, so running the form shows which events fire
    ''' and in what order.
    ''' </summary>
    Private Sub picto_SettingChanged() Handles picto.SettingChanged
        Console.WriteLine("Picto SettingChanged")
    End Sub

    Private Sub picto_Setting1Changed() Handles picto.Setting1Changed
        Console.WriteLine("Picto Setting1Changed")
    End Sub

    Private Sub picto_Setting2Changed() Handles picto.Setting2Changed
        Console.WriteLine("Picto Setting2Changed")
    End Sub

    Private Sub picto_BeginPalette1Changed() Handles picto.BeginPalette1Changed
        Console.WriteLine("Picto BeginPalette1Changed")
    End Sub

    Private Sub picto_EndPalette1Changed() Handles picto.EndPalette1Changed
        Console.WriteLine("Picto EndPalette1Changed")
    End Sub

    Private Sub picto_BeginPalette2Changed() Handles picto.BeginPalette2Changed
        Console.WriteLine("Picto BeginPalette2Changed")
    End Sub

    Private Sub picto_EndPalette2Changed() Handles picto.EndPalette2Changed
        Console.WriteLine("Picto EndPalette2Changed")
    End Sub

    ''' <summary>
    ''' idx is the newly selected icon's index, so picking entry 4 prints "Picto IconChanged 4".
    ''' </summary>
    Private Sub picto_IconChanged(ByVal idx As Integer) Handles picto.IconChanged
        Console.WriteLine("Picto IconChanged " & idx)
    End Sub

    ''' <summary>
    ''' Leaves the index as it is, so the current icon stays selected.
    ''' </summary>
    Private Sub picto_UseRaisedIcon(ByRef idx As Integer) Handles picto.UseRaisedIcon
        ' idx is ByRef, so a handler that assigns it changes the selected icon. PictoUseRaisedIcon
        ' in PanelTests shows that writing 7 here makes entry 7 the selection.
        Console.WriteLine("Picto UseRaisedIcon " & idx)
    End Sub

    ''' <summary>
    ''' The standard panel gets the same setting and palette handlers as picto, but none for icons.
    ''' </summary>
    Private Sub standard_SettingChanged() Handles standard.SettingChanged
        Console.WriteLine("Standard SettingChanged")
    End Sub

    Private Sub standard_Setting1Changed() Handles standard.Setting1Changed
        Console.WriteLine("Standard Setting1Changed")
    End Sub

    Private Sub standard_Setting2Changed() Handles standard.Setting2Changed
        Console.WriteLine("Standard Setting2Changed")
    End Sub

    Private Sub standard_BeginPalette1Changed() Handles standard.BeginPalette1Changed
        Console.WriteLine("Standard BeginPalette1Changed")
    End Sub

    Private Sub standard_EndPalette1Changed() Handles standard.EndPalette1Changed
        Console.WriteLine("Standard EndPalette1Changed")
    End Sub

    Private Sub standard_BeginPalette2Changed() Handles standard.BeginPalette2Changed
        Console.WriteLine("Standard BeginPalette2Changed")
    End Sub

    Private Sub standard_EndPalette2Changed() Handles standard.EndPalette2Changed
        Console.WriteLine("Standard EndPalette2Changed")
    End Sub
End Class
