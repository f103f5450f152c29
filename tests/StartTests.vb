''' <summary>
''' The program's start: splash, product selector, main window.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ChoosingAModelAndSubmittingOpensTheMainWindow()
        Ui.Run(Sub() Call New splscrSTsplash().Show())
        Dim frmSelector As frmProductSelector = Ui.WaitForForm(Of frmProductSelector)()

        Ui.Run(Sub()
                   Ui.Find(Of RadioButton)(frmSelector, "rbPerformanceSTp1120n").Checked = True
                   Ui.Find(Of Button)(frmSelector, "btnSubmitSelection").PerformClick()
               End Sub)
        Dim frmMain As frmConfigUtil = Ui.WaitForForm(Of frmConfigUtil)()

        Ui.Run(Sub()
                   Assert.Equal(Application.ProductName, frmMain.Text)
                   Assert.Equal(1, frmMain.ds.MediaTable.Rows.Count)
                   Assert.Equal(1, frmMain.ds.WirelessCells.Rows.Count)
                   Assert.Equal(1, frmMain.ds.USBPrinters.Rows.Count)
                   Assert.Equal("p1120n", frmMain.strSelectedPrinterModel)
                   Assert.False(frmSelector.Visible)
                   frmMain.Close()
               End Sub)

        ' Closing the main window ends the program.
        Assert.True(Ui.LoopEnded())
    End Sub

End Class
