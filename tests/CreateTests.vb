''' <summary>
''' The Create jobs: each button starts pbce.exe (here the stand-in, which logs its command line)
''' with the part and the values on the screen. The colour is red (255, 0, 0) until one is picked.
''' </summary>
<Collection("Window")>
Public Class CreateTests
    ''' <summary>
    ''' The Window fixture is shared by the whole "Window" collection, so F is the same form in
    ''' every test here, and its check boxes and colour carry over from one test to the next.
    ''' </summary>
    Private ReadOnly W As Window
    Private ReadOnly F As ProWIZ_BC.frmBrick

    Public Sub New(window As Window)
        W = window
        F = window.Form
    End Sub

    ''' <summary>Shows the page, fills its boxes, and returns what its Create button sends.</summary>
    Private Function Create(page As TabPage, button As Button, ParamArray boxes() As Object) As String
        ' Boxes come in pairs of text box then value, so an odd count fails at boxes(i + 1), and
        ' CStr turns 2 into "2". Show runs first so the right tool set and page are open. Sent
        ' gives the line logged for the click, or Nothing after its 30-second wait.
        W.Show(page)
        W.Act(Sub()
                  For i = 0 To boxes.Length - 1 Step 2
                      DirectCast(boxes(i), TextBox).Text = CStr(boxes(i + 1))
                  Next
              End Sub)
        Return W.Sent(Sub() button.PerformClick())
    End Function

    <Fact>
    Public Sub Brick()
        ' The line holds the part name, the two sizes, true, the smooth box as a Boolean, then the
        ' red colour. The box is unchecked again afterwards because later tests expect False.
        W.Act(Sub() F.chkSmooth.Checked = True)
        Assert.Equal("brick 2 4 true True 255 0 0", Create(F.TabPage1, F.btnBrick, F.txtBrickWide, 2, F.txtBrickLong, 4))
        W.Act(Sub() F.chkSmooth.Checked = False)
        Assert.Equal("brick 3 5 true False 255 0 0", Create(F.TabPage1, F.btnBrick, F.txtBrickWide, 3, F.txtBrickLong, 5))
    End Sub

    <Fact>
    Public Sub Slope()
        ' Slope sends its length before its width: wide 2 and long 3 give "slope 3 2".
        Assert.Equal("slope 3 2 255 0 0", Create(F.TabPage2, F.btnSlope, F.txtSlopeWide, 2, F.txtSlopeLong, 3))
    End Sub

    <Fact>
    Public Sub InverseSlope()
        Assert.Equal("invslope 5 2 255 0 0", Create(F.TabPage3, F.btnInvSlope, F.txtInvSlopeWide, 2, F.txtInvSlopeLong, 5))
    End Sub

    <Fact>
    Public Sub Plate()
        W.Act(Sub() F.chkPlateSmooth.Checked = True)
        ' Plate also sends "brick", with false where the brick page sends true.
        Assert.Equal("brick 2 7 false True 255 0 0", Create(F.TabPage4, F.btnPlate, F.txtPlateWide, 2, F.txtPlateLong, 7))
        W.Act(Sub() F.chkPlateSmooth.Checked = False)
    End Sub

    <Fact>
    Public Sub HalfStudPlate()
        Assert.Equal("hsplate 3 6 255 0 0", Create(F.TabPage5, F.btnHSPlate, F.txtHSPlateWide, 3, F.txtHSPlateLong, 6))
    End Sub

    <Fact>
    Public Sub TechnicBrick()
        W.Act(Sub() F.chkTBrickSmooth.Checked = True)
        Assert.Equal("tBrick 2 3 true True 255 0 0", Create(F.TabPage10, F.btnTbrick, F.txtTBrickWide, 2, F.txtTBrickLong, 3))
        W.Act(Sub() F.chkTBrickSmooth.Checked = False)
        Assert.Equal("tBrick 1 4 true False 255 0 0", Create(F.TabPage10, F.btnTbrick, F.txtTBrickWide, 1, F.txtTBrickLong, 4))
    End Sub

    <Fact>
    Public Sub Rod()
        Assert.Equal("tRod 9 255 0 0", Create(F.TabPage11, F.btnRod, F.txtRodLength, 9))
    End Sub

    <Fact>
    Public Sub FixedSizeParts()
        ' Pages with no size boxes send only the part name and the colour.
        Assert.Equal("circbrick 255 0 0", Create(F.TabPage6, F.btnCircBrick))
        Assert.Equal("circstud 255 0 0", Create(F.TabPage7, F.btnCircStud))
        Assert.Equal("light 255 0 0", Create(F.TabPage8, F.btnLightBrick))
        Assert.Equal("multilight 255 0 0", Create(F.TabPage9, F.btnMultiLight))
        Assert.Equal("tSConn 255 0 0", Create(F.TabPage12, F.btnSnapConn))
        Assert.Equal("tSnapAxel 255 0 0", Create(F.TabPage13, F.btnSnapAxle))
        Assert.Equal("tHSConn 255 0 0", Create(F.TabPage14, F.btnHalfSnapConn))
        Assert.Equal("tRodSpacer 255 0 0", Create(F.TabPage15, F.btnRodConn))
    End Sub

    <Fact>
    Public Sub SizesBelowOneAreSentAsOneAndWrittenBack()
        ' Zero and -3 are each raised to 1, both in the sent line and in the boxes themselves.
        Assert.Equal("brick 1 1 true False 255 0 0", Create(F.TabPage1, F.btnBrick, F.txtBrickWide, 0, F.txtBrickLong, -3))
        Assert.Equal("1", W.Read(Function() F.txtBrickWide.Text))
        Assert.Equal("1", W.Read(Function() F.txtBrickLong.Text))
        Assert.Equal("tRod 1 255 0 0", Create(F.TabPage11, F.btnRod, F.txtRodLength, 0))
        Assert.Equal("1", W.Read(Function() F.txtRodLength.Text))
    End Sub

    <Fact>
    Public Sub DecimalSizesAreRoundedToWholeNumbers()
        ' 2.6 rounds to 3 and 3.7 rounds to 4, and they are sent length first, as for any slope.
        Assert.Equal("slope 4 3 255 0 0", Create(F.TabPage2, F.btnSlope, F.txtSlopeWide, "2.6", F.txtSlopeLong, "3.7"))
    End Sub

    <Fact>
    Public Sub SizesThatAreNotNumericOrBeyondAnIntegerStartNothing()
        W.Show(F.TabPage1)
        W.Act(Sub() F.txtBrickWide.Text = "two")
        Dim text As String = Nothing
        ' The wait is cut to 3 seconds because no line is expected. The message box is modal, so
        ' MessageFrom closes it within the click, and Sent then finds the log unchanged.
        Dim sent = W.Sent(Sub() text = W.MessageFrom(Sub() F.btnBrick.PerformClick()), 3)
        Assert.Equal("Please ensure that the length and width are numeric.", text)
        Assert.Null(sent)

        ' 9e9 is numeric but beyond an Integer, so it gives the general error text instead of the
        ' numeric warning.
        W.Act(Sub() F.txtBrickWide.Text = "9e9")
        sent = W.Sent(Sub() text = W.MessageFrom(Sub() F.btnBrick.PerformClick()), 3)
        Assert.StartsWith("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: ", text)
        Assert.Null(sent)
    End Sub

    <Fact>
    Public Sub FailureToStartTheGeneratorIsReported()
        Dim text As String = Nothing
        W.Show(F.TabPage6)
        W.Reach(False)
        Try
            text = W.MessageFrom(Sub() F.btnCircBrick.PerformClick())
        Finally
            W.Reach(True)
        End Try
        Assert.StartsWith("There was an error creating this component." & vbNewLine & vbNewLine & "The error was: ", text)
        Assert.Contains("not found", text)
    End Sub
End Class
