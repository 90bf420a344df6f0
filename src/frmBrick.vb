' Designer partial for a Windows Forms window that builds a brick: it holds a tool strip, warning
' and value labels, a colour swatch text box and a colour dialog. It also keeps the current colour
' as red, green and blue integers and the text of the user instructions. The constructor creates
' the controls and then sets up the swatch's inner text box. Dispose releases the designer's
' component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBrick
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive their events, and
    ''' rebinds them if a field is reassigned.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblToolSet As System.Windows.Forms.ToolStripLabel
    Friend WithEvents brickWarning As System.Windows.Forms.Label
    Friend WithEvents slopeWarning As System.Windows.Forms.Label
    Friend WithEvents invSlopeWarning As System.Windows.Forms.Label
    Friend WithEvents plateWarning As System.Windows.Forms.Label
    Friend WithEvents hsPlateWarning As System.Windows.Forms.Label
    Friend WithEvents tBrickWarning As System.Windows.Forms.Label
    Friend WithEvents lblBrick As System.Windows.Forms.Label
    Friend WithEvents lblSlope As System.Windows.Forms.Label
    Friend WithEvents lblInvSlope As System.Windows.Forms.Label
    Friend WithEvents lblPlate As System.Windows.Forms.Label
    Friend WithEvents lblHPlate As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents multiInfo As System.Windows.Forms.Label
    Friend WithEvents lblTBrick As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtColour As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents brickColor As System.Windows.Forms.ColorDialog

    'Define variables used by form
    Dim red As Integer = 255
    Dim green As Integer = 0
    Dim blue As Integer = 0

    'Define strings that are shown in User instructions
    Dim strSmooth As String = "Use the 'Create Smooth' check box to specify whether the brick should be smooth. A smooth brick uses the same dimensions, but is created without studs."
    Dim strTxtWide As String = "Use the 'Studs Wide' text box to specify how many studs wide the brick should be. This box shows the value specified using the slider, but can be edited manually. Enter a number up to 999."
    Dim strTxtLong As String = "Use the 'Studs Long' text box to specify how many studs long the brick should be. This box shows the value specified using the slider, but can be edited manually. Enter a number up to 999."
    Dim strSlideWide As String = "Use the 'Studs Wide' slider to specify how many studs wide the brick should be."
    Dim strSlideLong As String = "Use the 'Studs Long' slider to specify how many studs long the brick should be."

    ''' <summary>
    ''' InitializeComponent must run first, because txtColour stays Nothing until it has been
    ''' created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The swatch's text box takes the click itself, at its set size, where the tool strip
        ' neither sizes a hosted text box beyond its text nor passes its click on.
        txtColour.TextBox.MinimumSize = txtColour.Size
        ' The handler goes on the hosted TextBox, so txtColour_Click receives that TextBox as its
        ' sender, not the ToolStripTextBox.
        AddHandler txtColour.TextBox.Click, AddressOf txtColour_Click
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose its controls even if disposing the
        ' components throws.
        Try
            ' disposing is False on the finalizer path, where managed objects are left alone, and
            ' components is Nothing when the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
