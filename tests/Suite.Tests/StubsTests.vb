''' <summary>
''' The VB6 compatibility stand-in as the programs use it: a control array of a real form runs the
''' form's Handles clause on the array when one of its boxes changes.
''' </summary>
Public Class StubsTests
    <Fact>
    Public Sub TickingALicenceBoxRunsTheArrayHandler()
        Using f As New Siemens.frmCompile()
            f.chkLicense(1).CheckState = CheckState.Checked
            Assert.True(f.txtLicense(1).Enabled)
            Assert.False(f.txtLicense(0).Enabled)

            f.chkLicense(1).CheckState = CheckState.Unchecked
            Assert.False(f.txtLicense(1).Enabled)
        End Using
    End Sub
End Class
