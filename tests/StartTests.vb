<CollectionDefinition("Start")>
Public Class StartCollection
    Implements ICollectionFixture(Of Window)
End Class

''' <summary>Runs on a window of its own, so that it sees the window as it opens.</summary>
<Collection("Start")>
Public Class StartTests
    Private ReadOnly W As Window

    Public Sub New(window As Window)
        W = window
    End Sub

    <Fact>
    Public Sub OpensOnTheBasicToolSet()
        Assert.Equal("Pro/WIZ Brick Creator", W.Read(Function() W.Form.Text))
        Assert.True(W.Read(Function() W.Form.Visible))
        Assert.True(W.Read(Function() W.Form.tabBasic.Visible))
        Assert.False(W.Read(Function() W.Form.tabTechnic.Visible))
        Assert.Equal(0, W.Read(Function() W.Form.tabBasic.SelectedIndex))
        Assert.Equal("Basic", W.Read(Function() W.Form.lblTool.Text))
    End Sub
End Class
