''' <summary>
''' Opens the Veltabex configurator and checks that its tab control is visible with these ten
''' captions in order, its milling and drilling tabs sitting between Misc. and Setup.
''' </summary>
Public Class VeltabexTests
    <Fact>
    Public Sub ConfiguratorOpensWithItsTabs()
        Using f As New Veltabex.frmPostConfig()
            f.Show()
            Assert.True(f.SSTab1.Visible)
            Assert.Equal({"Machine", "Header", "Misc.", "Mill 2D", "Mill 3D", "Drill, Tap", "Bore, Ream", "Setup", "Attributes", "Sections"},
                         f.SSTab1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        End Using
    End Sub
End Class
