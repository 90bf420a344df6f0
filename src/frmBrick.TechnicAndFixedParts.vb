Partial Public Class frmBrick
    Inherits System.Windows.Forms.Form

    Private Sub btnHSPlate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHSPlate.Click
        'Check if both textboxes are numeric,and if so, checks that none are less than 1.
        'If any values are less than one, sets them to 1.
        If (IsNumeric(txtHSPlateLong.Text) And IsNumeric(txtHSPlateWide.Text)) Then
            Dim wide As Integer
            Dim [long] As Integer
            ' Implicit conversion rounds fractional text to the nearest even integer, so "2.5"
            ' gives 2 and "3.5" gives 4. Zero and negative values are then raised to 1.
            Try
                wide = txtHSPlateWide.Text
                [long] = txtHSPlateLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
                Exit Sub
            End Try
            If wide < 1 Then
                wide = 1
                ' Writing the clamped value back raises TextChanged, which reruns the size warning
                ' against the corrected numbers.
                txtHSPlateWide.Text = wide
            End If
            If [long] < 1 Then
                [long] = 1
                txtHSPlateLong.Text = [long]
            End If

            'Try to execute code, and catch exceptions.
            Try
                ' Arguments are separated by spaces and read by position: part type, wide, long,
                ' then red, green and blue. Shell returns without waiting, so only a failure to
                ' start pbce.exe reaches the Catch. Errors inside the generator are not reported
                ' here. Until a colour is picked, the parts are sent red: 255 0 0.
                Shell("pbce.exe hsplate " & wide & " " & [long] & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
                'If there's an exception then display an error message
            Catch ex As Exception
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
            End Try
        Else
            'Not both are numeric so display this message
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub txtHSPlateLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHSPlateLong.MouseHover
        lblHPlate.Text = strTxtLong
    End Sub

    Private Sub txtHSPlateLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHSPlateLong.TextChanged
        checkhsPlateWarning()
    End Sub

    Private Sub txtHSPlateWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHSPlateWide.MouseHover
        lblHPlate.Text = strTxtWide
    End Sub

    Private Sub txtHSPlateWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHSPlateWide.TextChanged
        checkhsPlateWarning()
    End Sub

    Private Sub checkhsPlateWarning()
        'Display the warning if the size of the plate is too large for ldraw (contained within code) 
        If (IsNumeric(txtHSPlateWide.Text) And IsNumeric(txtHSPlateLong.Text)) Then
            ' The warning rests on the stud area only. For example, 5 x 10 = 50 hides it and 6 x 9
            ' = 54 shows it. Sizes are rounded as CInt would, in Doubles so that "9e9" cannot
            ' overflow. When either box is not numeric, the warning keeps its last state.
            If Math.Round(CDbl(txtHSPlateWide.Text)) * Math.Round(CDbl(txtHSPlateLong.Text)) > 50 Then
                hsPlateWarning.Visible = True
            Else
                hsPlateWarning.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The rod has no size warning, so the slider only copies its value into the textbox.
    ''' </summary>
    Private Sub TrackRodLength_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackRodLength.Scroll
        'When the slider is moved update the textbox
        txtRodLength.Text = TrackRodLength.Value
    End Sub

    Private Sub btnRod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRod.Click
        'Check if textbox is numeric,and if so, checks that the length is not less than 1.
        'If any values are less than one, sets them to 1.
        If (IsNumeric(txtRodLength.Text)) Then
            Dim length As Integer
            ' Only the lower bound is enforced. A typed value above the slider's range is passed
            ' on unchanged.
            Try
                length = txtRodLength.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
                Exit Sub
            End Try
            If length < 1 Then
                length = 1
                txtRodLength.Text = length
            End If

            'Try to execute code, and catch exceptions.
            Try
                Shell("pbce.exe tRod " & length & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
                'If there's an exception then display an error message
            Catch ex As Exception
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
            End Try
        Else
            'Not numeric so display this message
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnTbrick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTbrick.Click
        'Check if both textboxes are numeric,and if so, checks that none are less than 1.
        'If any values are less than one, sets them to 1.
        If (IsNumeric(txtTBrickLong.Text) And IsNumeric(txtTBrickWide.Text)) Then
            Dim wide As Integer
            Dim [long] As Integer
            Dim smooth As Boolean
            ' Converted and clamped the same way as the plate sizes. A value below 1 becomes 1 and
            ' is written back to its box.
            Try
                wide = txtTBrickWide.Text
                [long] = txtTBrickLong.Text
            Catch ex As OverflowException
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
                Exit Sub
            End Try
            If (wide < 1) Then
                wide = 1
                txtTBrickWide.Text = wide
            End If
            If ([long] < 1) Then
                [long] = 1
                txtTBrickLong.Text = [long]
            End If

            'Check if the smooth checkbox is checked, set appropriately
            If (chkTBrickSmooth.Checked = True) Then
                ' smooth is a Boolean, so 1 and 0 become True and False, and concatenation writes
                ' "True" or "False" into the command line, not a digit.
                smooth = 1
            Else
                smooth = 0
            End If

            'Try to execute code, and catch exceptions.
            Try
                ' Argument order is type, wide, long, a fixed true, smooth, then red, green and
                ' blue. The generator depends on this order, so insert new arguments with care.
                Shell("pbce.exe tBrick " & wide & " " & [long] & " true " & smooth & " " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
                'If there's an exception then display an error message
            Catch ex As Exception
                MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
            End Try
        Else
            'Not both are numeric so display this message
            MsgBox("Please ensure that the length and width are numeric.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub TrackTBrickLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackTBrickLong.MouseHover
        lblTBrick.Text = strSlideLong
    End Sub

    Private Sub TrackTBrickLong_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackTBrickLong.Scroll
        'When the slider is moved update the textbox
        txtTBrickLong.Text = TrackTBrickLong.Value
        ' Setting the textbox already raises TextChanged, so the warning is rechecked there as
        ' well.
        checkTBrickWarning()
    End Sub

    Private Sub TrackTBrickWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackTBrickWide.MouseHover
        lblTBrick.Text = strSlideWide
    End Sub

    Private Sub TrackTBrickWide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackTBrickWide.Scroll
        'When the slider is moved update the textbox
        txtTBrickWide.Text = TrackTBrickWide.Value
        checkTBrickWarning()
    End Sub

    Private Sub txtTBrickLong_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTBrickLong.MouseHover
        lblTBrick.Text = strTxtLong
    End Sub

    Private Sub txtTBrickLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTBrickLong.TextChanged
        checkTBrickWarning()
    End Sub

    Private Sub txtTBrickWide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTBrickWide.MouseHover
        lblTBrick.Text = strTxtWide
    End Sub

    Private Sub txtTBrickWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTBrickWide.TextChanged
        checkTBrickWarning()
    End Sub

    Private Sub chkTBrickSmooth_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTBrickSmooth.MouseHover
        lblTBrick.Text = strSmooth
    End Sub

    Private Sub checkTBrickWarning()
        'Display the warning if the size of the brick is too large for ldraw (contained within code) 
        If (IsNumeric(txtTBrickWide.Text) And IsNumeric(txtTBrickLong.Text)) Then
            ' Uses the same 50-stud area limit as the plate check, so change both together.
            If Math.Round(CDbl(txtTBrickWide.Text)) * Math.Round(CDbl(txtTBrickLong.Text)) > 50 Then
                tBrickWarning.Visible = True
            Else
                tBrickWarning.Visible = False
            End If
        End If
    End Sub

    Private Sub btnCircBrick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCircBrick.Click
        'Try to execute code, and catch exceptions.
        Try
            ' Fixed-size parts take only the colour, so the command is the type followed by red,
            ' green and blue.
            Shell("pbce.exe circbrick " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnCircStud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCircStud.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe circstud " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnLightBrick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLightBrick.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe light " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnMultiLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiLight.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe multilight " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnRodConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRodConn.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe tRodSpacer " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnHalfSnapConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHalfSnapConn.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe tHSConn " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnSnapAxle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnapAxle.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe tSnapAxel " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub btnSnapConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnapConn.Click
        'Try to execute code, and catch exceptions.
        Try
            Shell("pbce.exe tSConn " & red & " " & green & " " & blue, AppWinStyle.MinimizedFocus, False)
            'If there's an exception then display an error message
        Catch ex As Exception
            MsgBox("There was an error creating this component." + vbNewLine + vbNewLine + "The error was: " + ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Only one of the two tab sets is visible at a time. Switching resets it to its first
        ' page, and the status label names the set in use.
        tabBasic.Visible = True
        tabTechnic.Visible = False

        tabBasic.SelectTab(0)
        lblTool.Text = "Basic"
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        tabBasic.Visible = False
        tabTechnic.Visible = True

        tabTechnic.SelectTab(0)
        lblTool.Text = "Technic"
    End Sub

    Private Sub txtColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog result is not checked. Cancelling leaves brickColor.Color as it was, so the
        ' swatch and the RGB fields keep their previous values.
        With brickColor
            .ShowDialog()
            txtColour.BackColor = brickColor.Color
            ' Only R, G and B are kept, each 0 to 255. Alpha is dropped from the command line.
            red = brickColor.Color.R
            green = brickColor.Color.G
            blue = brickColor.Color.B
        End With
    End Sub

End Class
