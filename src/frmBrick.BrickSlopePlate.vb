' Handles the brick, slope, inverted-slope and plate panels of the form, plus the slider and hover
' events of the HSplate panel. Each panel pairs a length and a width TrackBar with text boxes.
' Moving a slider copies its value into the matching box, and every change re-runs that panel's
' check, which shows a warning label once the rounded footprint goes past 50. Hovering over a
' control writes a hint string, shared by all panels, into that panel's label. Each create button
' validates both sizes, raises them to at least 1, and starts pbce.exe through Shell with the part
' type, the sizes, any flags and the form's red, green and blue values, without waiting for it to
' finish.
Partial Public Class frmBrick
    Inherits System.Windows.Forms.Form

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub TrackBrickLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBrickLong.MouseHover
        ' Every panel uses the same hint strings, but each writes them into its own label, here
        ' lblBrick.
        lblBrick.Text = strSlideLong
    End Sub

    Private Sub TrackBrickLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBrickLong.Scroll
        ' Implicit conversion turns the Integer into text. The box is updated before the check
        ' runs so that the check reads the new size. When the text actually changes,
        ' txtBrickLong_TextChanged also runs the check.
        txtBrickLong.Text = TrackBrickLong.Value
        checkBrickWarning()
    End Sub

    Private Sub TrackBrickWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBrickWide.MouseHover
        lblBrick.Text = strSlideWide
    End Sub

    Private Sub TrackBrickWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBrickWide.Scroll
        txtBrickWide.Text = TrackBrickWide.Value
        checkBrickWarning()
    End Sub

    Private Sub txtBrickLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrickLong.MouseHover
        lblBrick.Text = strTxtLong
    End Sub

    Private Sub txtBrickLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBrickLong.TextChanged
        checkBrickWarning()
    End Sub

    Private Sub txtBrickWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrickWide.MouseHover
        lblBrick.Text = strTxtWide
    End Sub

    Private Sub txtBrickWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBrickWide.TextChanged
        checkBrickWarning()
    End Sub

    Private Sub chkSmooth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSmooth.MouseHover
        lblBrick.Text = strSmooth
    End Sub

    ''' <summary>
    ''' Keeps brickWarning in step with the brick sizes. Both sliders and both text boxes call it,
    ''' so it has to cope with half-typed text.
    ''' </summary>
    Private Sub checkBrickWarning()
        ' If either box is not numeric, such as empty or "4x", the label keeps whatever visibility
        ' it last had rather than being hidden.
        If IsNumeric(txtBrickWide.Text) = True And IsNumeric(txtBrickLong.Text) = True Then
            ' Warn when the footprint is over 50 studs. 5 x 10 = 50 leaves the warning hidden, and
            ' 6 x 9 = 54 shows it. Each size is rounded as CInt would first, so "7.6" x "7" counts
            ' as 8 x 7 = 56. Doubles keep a size such as "9e9" from overflowing.
            If Math.Round(CDbl(txtBrickWide.Text)) * Math.Round(CDbl(txtBrickLong.Text)) > 50 Then
                brickWarning.Visible = True
            Else
                brickWarning.Visible = False
            End If
        End If
    End Sub

    Private Sub btnBrick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrick.Click

        ' Both sizes must pass IsNumeric before any conversion. IsNumeric accepts forms such as "
        ' 4 " or "1e3", which the implicit conversions below also accept.
        If IsNumeric(txtBrickLong.Text) = True And IsNumeric(txtBrickWide.Text) = True Then

            Dim intBrickLong As Integer
            Dim intBrickWide As Integer
            Dim blnSmooth As Boolean

            Try
                ' The implicit String-to-Integer conversion rounds halves to even, so "2.5"
                ' becomes 2 and "3.5" becomes 4, the same as in the warning check. A value past
                ' the Integer range, such as "3000000000", throws OverflowException, and the click
                ' ends with a message before anything is launched.
                intBrickWide = txtBrickWide.Text
                intBrickLong = txtBrickLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
                Exit Sub
            End Try

            ' Sizes below 1 are raised to 1 and written back, so "0" or "-3" builds a 1-stud side
            ' and the box shows what was used. Writing back also re-runs checkBrickWarning. There
            ' is no upper limit here: the 50-stud warning never blocks creation.
            If intBrickWide < 1 Then
                intBrickWide = 1
                txtBrickWide.Text = intBrickWide
            End If

            If intBrickLong < 1 Then
                intBrickLong = 1
                txtBrickLong.Text = intBrickLong
            End If

            ' A Boolean concatenated into the command comes out as "True" or "False", capitalised,
            ' while the brick flag before it is the lowercase literal "true".
            If chkSmooth.Checked = True Then
                blnSmooth = True
            Else
                blnSmooth = False
            End If

            Try
                ' Arguments go in this order: type, width, length, the "true" flag, smooth, then
                ' red, green and blue. An unsmoothed brick 2 wide and 4 long gives "pbce.exe brick
                ' 2 4 true False" followed by the colour values. Shell returns once the process
                ' starts, minimised with focus. If pbce.exe is missing, Shell raises an exception,
                ' which is shown in a message box.
                Shell("pbce.exe brick " & intBrickWide & " " & intBrickLong & " true " & blnSmooth & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
            End Try

        Else
            ' Nothing is converted or clamped on this path, so the boxes keep the user's text.
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)

        End If

    End Sub

    Private Sub TrackSlopeLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackSlopeLong.MouseHover
        lblSlope.Text = strSlideLong
    End Sub

    Private Sub TrackSlopeLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackSlopeLong.Scroll
        txtSlopeLong.Text = TrackSlopeLong.Value
        checkSlopeWarning()
    End Sub

    Private Sub TrackSlopeWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackSlopeWide.MouseHover
        lblSlope.Text = strSlideWide
    End Sub

    Private Sub TrackSlopeWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackSlopeWide.Scroll
        txtSlopeWide.Text = TrackSlopeWide.Value
        checkSlopeWarning()
    End Sub

    Private Sub txtSlopeLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlopeLong.MouseHover
        lblSlope.Text = strTxtLong
    End Sub

    Private Sub txtSlopeLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlopeLong.TextChanged
        checkSlopeWarning()
    End Sub

    Private Sub txtSlopeWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlopeWide.MouseHover
        lblSlope.Text = strTxtWide
    End Sub

    Private Sub txtSlopeWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlopeWide.TextChanged
        checkSlopeWarning()
    End Sub

    ''' <summary>
    ''' Same rule as checkBrickWarning, applied to the slope boxes and slopeWarning: 7 x 8 = 56
    ''' shows it, and 7 x 7 = 49 hides it.
    ''' </summary>
    Private Sub checkSlopeWarning()
        If IsNumeric(txtSlopeWide.Text) = True And IsNumeric(txtSlopeLong.Text) = True Then
            If Math.Round(CDbl(txtSlopeWide.Text)) * Math.Round(CDbl(txtSlopeLong.Text)) > 50 Then
                slopeWarning.Visible = True
            Else
                slopeWarning.Visible = False
            End If
        End If
    End Sub

    Private Sub btnSlope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSlope.Click

        If IsNumeric(txtSlopeLong.Text) = True And IsNumeric(txtSlopeWide.Text) = True Then

            Dim intSlopeLength As Integer
            Dim intSlopeWidth As Integer

            Try
                ' Width is converted before length, but an overflow in either one ends the click
                ' before any clamping or launch.
                intSlopeWidth = txtSlopeWide.Text
                intSlopeLength = txtSlopeLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
                Exit Sub
            End Try

            If intSlopeWidth < 1 Then
                intSlopeWidth = 1
                txtSlopeWide.Text = intSlopeWidth
            End If

            If intSlopeLength < 1 Then
                intSlopeLength = 1
                txtSlopeLong.Text = intSlopeLength
            End If

            Try
                ' Unlike the brick command, slope sends length before width and has no true/false
                ' or smooth flags. A slope 3 long and 2 wide runs "pbce.exe slope 3 2" plus the
                ' colour values.
                Shell("pbce.exe slope " & intSlopeLength & " " & intSlopeWidth & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
            End Try

        Else
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)

        End If

    End Sub

    ''' <summary>
    ''' Follows the same steps as btnSlope_Click but reads the inverted-slope boxes and sends the
    ''' "invslope" type. Length again comes before width.
    ''' </summary>
    Private Sub btnInvSlope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvSlope.Click

        If IsNumeric(txtInvSlopeLong.Text) = True And IsNumeric(txtInvSlopeWide.Text) = True Then

            Dim intSlopeLength As Integer
            Dim intSlopeWidth As Integer

            Try
                intSlopeWidth = txtInvSlopeWide.Text
                intSlopeLength = txtInvSlopeLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
                Exit Sub
            End Try

            If intSlopeWidth < 1 Then
                intSlopeWidth = 1
                txtInvSlopeWide.Text = intSlopeWidth
            End If

            If intSlopeLength < 1 Then
                intSlopeLength = 1
                txtInvSlopeLong.Text = intSlopeLength
            End If

            Try
                ' The colour values are the same form-level red, green and blue used by every part
                ' type.
                Shell("pbce.exe invslope " & intSlopeLength & " " & intSlopeWidth & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
            End Try

        Else
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)

        End If

    End Sub

    Private Sub TrackInvSlopeLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackInvSlopeLong.MouseHover
        lblInvSlope.Text = strSlideLong
    End Sub

    Private Sub TrackInvSlopeLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackInvSlopeLong.Scroll
        txtInvSlopeLong.Text = TrackInvSlopeLong.Value
        checkInvSlopeWarning()
    End Sub

    Private Sub TrackInvSlopeWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackInvSlopeWide.MouseHover
        lblInvSlope.Text = strSlideWide
    End Sub

    Private Sub TrackInvSlopeWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackInvSlopeWide.Scroll
        txtInvSlopeWide.Text = TrackInvSlopeWide.Value
        checkInvSlopeWarning()
    End Sub

    Private Sub txtInvSlopeLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvSlopeLong.MouseHover
        lblInvSlope.Text = strTxtLong
    End Sub

    Private Sub txtInvSlopeLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvSlopeLong.TextChanged
        checkInvSlopeWarning()
    End Sub

    Private Sub txtInvSlopeWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvSlopeWide.MouseHover
        lblInvSlope.Text = strTxtWide
    End Sub

    Private Sub txtInvSlopeWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvSlopeWide.TextChanged
        checkInvSlopeWarning()
    End Sub

    ''' <summary>
    ''' Inverted-slope copy of the warning rule; it toggles invSlopeWarning and leaves it unchanged
    ''' while either box is non-numeric.
    ''' </summary>
    Private Sub checkInvSlopeWarning()
        If IsNumeric(txtInvSlopeWide.Text) = True And IsNumeric(txtInvSlopeLong.Text) = True Then
            If Math.Round(CDbl(txtInvSlopeWide.Text)) * Math.Round(CDbl(txtInvSlopeLong.Text)) > 50 Then
                invSlopeWarning.Visible = True
            Else
                invSlopeWarning.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plates go through the same "brick" command as bricks, with their own boxes and smooth
    ''' checkbox.
    ''' </summary>
    Private Sub btnPlate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlate.Click
        If IsNumeric(txtPlateLong.Text) = True And IsNumeric(txtPlateWide.Text) = True Then

            Dim intPlateLong As Integer
            Dim intPlateWide As Integer
            Dim blnSmooth As Boolean

            Try
                intPlateWide = txtPlateWide.Text
                intPlateLong = txtPlateLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
                Exit Sub
            End Try

            If intPlateWide < 1 Then
                intPlateWide = 1
                txtPlateWide.Text = intPlateWide
            End If

            If intPlateLong < 1 Then
                intPlateLong = 1
                txtPlateLong.Text = intPlateLong
            End If

            If chkPlateSmooth.Checked = True Then
                blnSmooth = True
            Else
                blnSmooth = False
            End If

            Try
                ' The literal "false" in the third place is the only difference from the command
                ' in btnBrick_Click. Width still comes before length, and the smooth value comes
                ' from chkPlateSmooth, so a smooth plate 2 wide and 6 long sends "brick 2 6 false
                ' True".
                Shell("pbce.exe brick " & intPlateWide & " " & intPlateLong & " false " & blnSmooth & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: " & ex.Message)
            End Try

        Else
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)

        End If
    End Sub

    Private Sub TrackPlateLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackPlateLong.MouseHover
        lblPlate.Text = strSlideLong
    End Sub

    Private Sub TrackPlateLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackPlateLong.Scroll
        txtPlateLong.Text = TrackPlateLong.Value
        checkPlateWarning()
    End Sub

    Private Sub TrackPlateWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackPlateWide.MouseHover
        lblPlate.Text = strSlideWide
    End Sub

    Private Sub TrackPlateWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackPlateWide.Scroll
        txtPlateWide.Text = TrackPlateWide.Value
        checkPlateWarning()
    End Sub

    Private Sub txtPlateLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlateLong.MouseHover
        lblPlate.Text = strTxtLong
    End Sub

    Private Sub txtPlateLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlateLong.TextChanged
        checkPlateWarning()
    End Sub

    Private Sub txtPlateWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlateWide.MouseHover
        lblPlate.Text = strTxtWide
    End Sub

    Private Sub txtPlateWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlateWide.TextChanged
        checkPlateWarning()
    End Sub

    Private Sub chkPlateSmooth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPlateSmooth.MouseHover
        lblPlate.Text = strSmooth
    End Sub

    ''' <summary>
    ''' Same rule again for plateWarning; for example, 10 x 5 = 50 stays hidden and 10 x 6 = 60
    ''' shows it.
    ''' </summary>
    Private Sub checkPlateWarning()
        If IsNumeric(txtPlateWide.Text) = True And IsNumeric(txtPlateLong.Text) = True Then
            If Math.Round(CDbl(txtPlateWide.Text)) * Math.Round(CDbl(txtPlateLong.Text)) > 50 Then
                plateWarning.Visible = True
            Else
                plateWarning.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hints for the HSplate panel go to lblHPlate, following the same pattern as the other panels.
    ''' </summary>
    Private Sub TrackHSplateLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackHSplateLong.MouseHover
        lblHPlate.Text = strSlideLong

    End Sub

    Private Sub TrackHSplateLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackHSplateLong.Scroll
        ' As in the other Scroll handlers, the box is updated before the warning refresh so that
        ' the refresh sees the new length.
        txtHSPlateLong.Text = TrackHSplateLong.Value
        checkhsPlateWarning()
    End Sub
    Private Sub TrackHSPlateWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackHSPlateWide.MouseHover
        lblHPlate.Text = strSlideWide
    End Sub

    Private Sub TrackHSPlateWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackHSPlateWide.Scroll
        ' Same order for the width slider: the text box is set first, then checkhsPlateWarning is
        ' called.
        txtHSPlateWide.Text = TrackHSPlateWide.Value
        checkhsPlateWarning()
    End Sub

End Class
