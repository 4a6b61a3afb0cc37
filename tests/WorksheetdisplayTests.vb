''' <summary>
''' Exercises the worksheet picker dialog with three sheet names. One test checks the radio buttons
''' and captions it builds, and the other checks that confirming passes the checked sheet's raw name
''' on to the main menu's label.
''' </summary>
Public Class WorksheetdisplayTests

    ''' <summary>
    ''' SetReceive runs before Show so the sheet names are already in place when the form builds its
    ''' buttons.
    ''' </summary>
    Private Shared Function ShowDialogWithThreeSheets() As worksheetdisplay
        Dim dialog As New worksheetdisplay
        dialog.SetReceive(New ArrayList({"Tabelle1$", "Daten-1$", "Summe$"}))
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub LoadShowsOneCleanedRadioButtonPerSheet()
        Using dialog = ShowDialogWithThreeSheets()
            Dim buttons = dialog.Panel1.Controls.OfType(Of RadioButton)()
            Assert.Equal({"Tabelle1$", "Daten-1$", "Summe$"}, buttons.Select(Function(b) b.Name))
            ' Text drops the dollar sign and hyphen, so Daten-1$ becomes Daten1, while Name keeps
            ' the raw sheet name.
            Assert.Equal({"Tabelle1", "Daten1", "Summe"}, buttons.Select(Function(b) b.Text))
            Assert.Equal({True, False, False}, buttons.Select(Function(b) b.Checked))
            Assert.Equal("Anzeige der vorhandenen Worksheets", dialog.Text)
            Assert.Equal("Auswahl übernehmen", dialog.Button1.Text)
            Assert.StartsWith("In Ihrer Exceldatei gibt es mehrere Arbeitsblätter.", dialog.Label1.Text)
            Assert.Equal(225, dialog.Height)
            Assert.Equal(110, dialog.Panel1.Height)
        End Using
    End Sub

    <Fact>
    Public Sub Button1HandsTheRawNameOfTheCheckedSheetToMainmenu()
        ' The label is read from the default Mainmenu instance, which the test expects the
        ' dialog's button to update.
        Using mainmenu = Global.ExcelToCSVConverter.My.MyProject.Forms.Mainmenu
            Using dialog = ShowDialogWithThreeSheets()
                dialog.Panel1.Controls.OfType(Of RadioButton)()(1).Checked = True
                dialog.Button1.PerformClick()
            End Using
            Assert.Equal("Daten-1$", mainmenu.Label1.Text)

            Using dialog = ShowDialogWithThreeSheets()
                ' Nothing is checked by hand here, so the first button stays checked and Tabelle1$
                ' is handed over.
                dialog.Button1.PerformClick()
            End Using
            Assert.Equal("Tabelle1$", mainmenu.Label1.Text)
        End Using
    End Sub

End Class
