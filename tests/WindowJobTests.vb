Imports System.Drawing

''' <summary>The window's jobs besides Create: tool sets, colour, size warnings, sliders and hints.</summary>
<Collection("Window")>
Public Class WindowJobTests
    ''' <summary>
    ''' This is the same shared form as in the Create tests, so any state a test changes, such as
    ''' the colour, must be put back.
    ''' </summary>
    Private ReadOnly W As Window
    Private ReadOnly F As ProWIZ_BC.frmBrick

    Public Sub New(window As Window)
        W = window
        F = window.Form
    End Sub

    ''' <summary>The six sized parts, each with its page, warning, hint label, sliders, boxes and smooth box.</summary>
    Private Class Part
        ''' <summary>
        ''' Smooth stays Nothing for the three parts that have no smooth box: slope, inverse slope
        ''' and half-stud plate.
        ''' </summary>
        Public Page As TabPage, Warning As Label, Hint As Label
        Public TrackWide As TrackBar, TrackLong As TrackBar, TxtWide As TextBox, TxtLong As TextBox, Smooth As CheckBox
    End Class

    ''' <summary>
    ''' The array is built afresh from F on each call. The rod page, with its single length slider,
    ''' is tested on its own.
    ''' </summary>
    Private Function Parts() As Part()
        Return {
            New Part With {.Page = F.TabPage1, .Warning = F.brickWarning, .Hint = F.lblBrick, .TrackWide = F.TrackBrickWide, .TrackLong = F.TrackBrickLong, .TxtWide = F.txtBrickWide, .TxtLong = F.txtBrickLong, .Smooth = F.chkSmooth},
            New Part With {.Page = F.TabPage2, .Warning = F.slopeWarning, .Hint = F.lblSlope, .TrackWide = F.TrackSlopeWide, .TrackLong = F.TrackSlopeLong, .TxtWide = F.txtSlopeWide, .TxtLong = F.txtSlopeLong},
            New Part With {.Page = F.TabPage3, .Warning = F.invSlopeWarning, .Hint = F.lblInvSlope, .TrackWide = F.TrackInvSlopeWide, .TrackLong = F.TrackInvSlopeLong, .TxtWide = F.txtInvSlopeWide, .TxtLong = F.txtInvSlopeLong},
            New Part With {.Page = F.TabPage4, .Warning = F.plateWarning, .Hint = F.lblPlate, .TrackWide = F.TrackPlateWide, .TrackLong = F.TrackPlateLong, .TxtWide = F.txtPlateWide, .TxtLong = F.txtPlateLong, .Smooth = F.chkPlateSmooth},
            New Part With {.Page = F.TabPage5, .Warning = F.hsPlateWarning, .Hint = F.lblHPlate, .TrackWide = F.TrackHSPlateWide, .TrackLong = F.TrackHSplateLong, .TxtWide = F.txtHSPlateWide, .TxtLong = F.txtHSPlateLong},
            New Part With {.Page = F.TabPage10, .Warning = F.tBrickWarning, .Hint = F.lblTBrick, .TrackWide = F.TrackTBrickWide, .TrackLong = F.TrackTBrickLong, .TxtWide = F.txtTBrickWide, .TxtLong = F.txtTBrickLong, .Smooth = F.chkTBrickSmooth}}
    End Function

    ''' <summary>Moves a slider as the user drags it.</summary>
    Private Sub Slide(track As TrackBar, value As Integer)
        ' Setting Value in code does not raise Scroll, so OnScroll is called through Window.Raise
        ' to run the form's scroll handlers as a drag would.
        W.Act(Sub() track.Value = value)
        W.Raise(track, "OnScroll")
    End Sub

    <Fact>
    Public Sub ToolSetsShowOneTabSetAtItsFirstPage()
        ' Starting on a Basic page shows that switching to Technic opens that set at its first
        ' page. Picking index 2 there then shows the same reset on the way back to Basic.
        W.Show(F.TabPage4)
        W.Act(Sub() F.ToolStripButton3.PerformClick())
        Assert.False(W.Read(Function() F.tabBasic.Visible))
        Assert.True(W.Read(Function() F.tabTechnic.Visible))
        Assert.Equal(0, W.Read(Function() F.tabTechnic.SelectedIndex))
        Assert.Equal("Technic", W.Read(Function() F.lblTool.Text))

        W.Act(Sub() F.tabTechnic.SelectedIndex = 2)
        W.Act(Sub() F.ToolStripButton2.PerformClick())
        Assert.True(W.Read(Function() F.tabBasic.Visible))
        Assert.False(W.Read(Function() F.tabTechnic.Visible))
        Assert.Equal(0, W.Read(Function() F.tabBasic.SelectedIndex))
        Assert.Equal("Basic", W.Read(Function() F.lblTool.Text))
    End Sub

    ''' <summary>Clicks the swatch; picks a colour in the dialog when one is given, and presses the button.</summary>
    Private Sub ColourDialog(button As String, Optional colour As Color? = Nothing)
        ' The dialog opens on a click of the swatch's inner TextBox. The answer runs from the
        ' timer on the UI thread and sets brickColor's colour before pressing the named button, so
        ' OK returns that colour. A failing NotNull means no dialog opened.
        Dim dialog = W.Modal(Sub() W.Raise(F.txtColour.TextBox, "OnClick"),
                             Sub(d)
                                 If colour.HasValue Then F.brickColor.Color = colour.Value
                                 Window.Press(d, button)
                             End Sub)
        Assert.NotNull(dialog)
    End Sub

    <Fact>
    Public Sub PickedColourFillsTheSwatchAndIsSent()
        W.Show(F.TabPage7)
        ' The swatch is a 25-pixel-wide box whose back colour shows the picked colour.
        Assert.Equal(25, W.Read(Function() F.txtColour.TextBox.Width))
        Try
            ColourDialog("OK", Color.FromArgb(10, 120, 200))
            Assert.Equal(Color.FromArgb(10, 120, 200).ToArgb(), W.Read(Function() F.txtColour.BackColor).ToArgb())
            Assert.Equal("circstud 10 120 200", W.Sent(Sub() F.btnCircStud.PerformClick()))

            ' Cancel keeps both the swatch and the sent values at the colour last accepted.
            ColourDialog("Cancel")
            Assert.Equal(Color.FromArgb(10, 120, 200).ToArgb(), W.Read(Function() F.txtColour.BackColor).ToArgb())
            Assert.Equal("circstud 10 120 200", W.Sent(Sub() F.btnCircStud.PerformClick()))
        Finally
            ' Red is restored because every Create test expects 255 0 0.
            ColourDialog("OK", Color.Red)
        End Try
    End Sub

    <Fact>
    Public Sub SizeWarningsShowOverFiftyStuds()
        ' Each warning shows when width times length exceeds 50: 6 x 9 = 54 shows it, 5 x 10 = 50
        ' hides it, and 6 x 10 = 60 shows it again. A box that is not numeric leaves the warning
        ' as it was, so these steps rely on their order. The page's ToolTipText names the part
        ' that fails.
        For Each p In Parts()
            W.Show(p.Page)
            W.Act(Sub() p.TxtWide.Text = "6")
            W.Act(Sub() p.TxtLong.Text = "9")
            Assert.True(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": 6 x 9")
            W.Act(Sub() p.TxtLong.Text = "")
            Assert.True(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": keeps its state while a box is not numeric")
            ' The width slide happens while the length box is empty, so only the length slide to
            ' 10 settles the state at 5 x 10.
            Slide(p.TrackWide, 5)
            Slide(p.TrackLong, 10)
            Assert.False(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": 5 x 10")
            Slide(p.TrackWide, 6)
            Assert.True(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": 6 x 10 from the slider")
            W.Act(Sub() p.TxtWide.Text = "x")
            W.Act(Sub() p.TxtLong.Text = "1")
            Assert.True(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": keeps its state while a box is not numeric")
            W.Act(Sub() p.TxtWide.Text = "1")
            Assert.False(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": 1 x 1")
            W.Act(Sub() p.TxtWide.Text = "9e9")
            Assert.True(W.Read(Function() p.Warning.Visible), p.Page.ToolTipText & ": 9e9 x 1, beyond an Integer")
        Next
    End Sub

    <Fact>
    Public Sub SlidersWriteTheirValueIntoTheirBox()
        ' Each slider writes its value into its paired box. The rod's single slider is checked
        ' after the six parts.
        For Each p In Parts()
            W.Show(p.Page)
            Slide(p.TrackWide, 3)
            Slide(p.TrackLong, 7)
            Assert.Equal("3", W.Read(Function() p.TxtWide.Text))
            Assert.Equal("7", W.Read(Function() p.TxtLong.Text))
        Next
        W.Show(F.TabPage11)
        Slide(F.TrackRodLength, 12)
        Assert.Equal("12", W.Read(Function() F.txtRodLength.Text))
    End Sub

    <Fact>
    Public Sub HoveringWritesTheHint()
        For Each p In Parts()
            W.Show(p.Page)
            ' Each target is cast to Control so that the anonymous items share one type. The
            ' expected hint is checked only as a prefix of the label text.
            For Each hover In {New With {.Target = CType(p.TrackWide, Control), .Hint = "Use the 'Studs Wide' slider"},
                               New With {.Target = CType(p.TrackLong, Control), .Hint = "Use the 'Studs Long' slider"},
                               New With {.Target = CType(p.TxtWide, Control), .Hint = "Use the 'Studs Wide' text box"},
                               New With {.Target = CType(p.TxtLong, Control), .Hint = "Use the 'Studs Long' text box"},
                               New With {.Target = CType(p.Smooth, Control), .Hint = "Use the 'Create Smooth' check box"}}
                ' Parts without a smooth box have no fifth target.
                If hover.Target Is Nothing Then Continue For
                ' OnMouseHover is raised directly, as a real pointer resting on the control would
                ' raise it.
                W.Raise(hover.Target, "OnMouseHover")
                Assert.StartsWith(hover.Hint, W.Read(Function() p.Hint.Text))
            Next
        Next
    End Sub
End Class
