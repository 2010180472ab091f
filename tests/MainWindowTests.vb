Public Class MainWindowTests

    <Fact>
    Public Sub WindowOpensWithToolbarAndHomeTab()
        Using window As New RalsaVel()
            window.Show()
            Application.DoEvents()
            Assert.Equal("Lite! | 1.1", window.Text)
            Assert.True(window.RalsaVelToolStrip.Visible)
            Assert.Equal(8, window.RalsaVelToolStrip.Items.Count)
            Assert.Same(window.HomeTabPage, window.PeltetoTabControl.SelectedTab)
        End Using
    End Sub

End Class
