''' <summary>
''' The program's start: splash, product selector, main window.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ChoosingAModelAndSubmittingOpensTheMainWindow()
        Dim frmMain As frmConfigUtil = Ui.OpenMainWindow(True)
        ' This is read after the main window is open. Nothing is expected, meaning the product
        ' selector is no longer open.
        Dim frmSelector As frmProductSelector = Ui.Run(Function() Application.OpenForms.OfType(Of frmProductSelector)().FirstOrDefault())

        Ui.Run(Sub()
                   Assert.Equal(Application.ProductName, frmMain.Text)
                   ' Each of the three tables is expected to hold exactly one row once start-up
                   ' finishes.
                   Assert.Equal(1, frmMain.ds.MediaTable.Rows.Count)
                   Assert.Equal(1, frmMain.ds.WirelessCells.Rows.Count)
                   Assert.Equal(1, frmMain.ds.USBPrinters.Rows.Count)
                   Assert.Equal("p1120n", frmMain.strSelectedPrinterModel)
                   Assert.Null(frmSelector)
                   frmMain.Close()
               End Sub)

        ' Closing the main window ends the program.
        Assert.True(Ui.ProgramEnded())
    End Sub

End Class
