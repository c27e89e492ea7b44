''' <summary>
''' Opens the Lorvelio configurator form and checks that its tab control is visible and carries
''' these ten tab captions in this order, Machine through Sections.
''' </summary>
Public Class LorvelioTests
    <Fact>
    Public Sub ConfiguratorOpensWithItsTabs()
        Using f As New Lorvelio.frmPostConfig()
            f.Show()
            Assert.True(f.SSTab1.Visible)
            Assert.Equal({"Machine", "Header", "Misc.", "Turning", "Special", "Optional", "Tab 6", "Setup", "Attributes", "Sections"},
                         f.SSTab1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        End Using
    End Sub
End Class
