''' <summary>
''' Main-window jobs (J1-J10) through frmMain's own handlers and the clsController calls they make.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsDongleAndPartFromTheStandIn()
        OnUi(Sub()
                 Dim f As frmMain = MainForm()
                 Assert.Equal("Dongle Status: Connected", f.lblDongleStatus.Text)
                 Assert.Equal("SMB1380 Found", f.lblPartStatus.Text)
                 Assert.Contains("0001", f.lblCSIR.Text)
                 Assert.StartsWith("SMB1380 - ", f.Text)
             End Sub)
    End Sub

End Class
