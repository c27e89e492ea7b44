''' <summary>
''' The MDI container frmPostConfig opens in: frmPostConfig.New makes it the MdiParent and shows
''' it, and frmPostConfig_Resize sizes the editor to it.
''' </summary>
Friend Class MDIDalnenor
End Class
