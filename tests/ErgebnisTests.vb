Imports System.Windows.Forms
Imports Xunit

Public Class ErgebnisTests
    <Fact>
    Public Sub PropertiesFillTheFields()
        Using form As New Ergebnis()
            form.StartDate = "16.12.2026"
            form.StartTime = "08:00:00"
            form.EndDate = "17.12.2026"
            form.EndTime = "09:30:15"
            form.count = "42"
            ' Each property setter shows its value verbatim in its matching text box; count maps
            ' to Anzahl.
            Assert.Equal({"16.12.2026", "08:00:00", "17.12.2026", "09:30:15", "42"},
                         {form.sDat.Text, form.sTime.Text, form.eDat.Text, form.eTime.Text, form.Anzahl.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TypedTextComesBackUnparsed()
        Using form As New Ergebnis()
            form.count = "42"
            ' Invalid dates, padded times and empty text pass through the getters unchanged, with
            ' no parsing, trimming or validation.
            form.sDat.Text = "gestern"
            form.sTime.Text = " 8 Uhr "
            form.eDat.Text = "31.02.2026"
            form.eTime.Text = "25:61"
            form.Anzahl.Text = ""
            Assert.Equal({"gestern", " 8 Uhr ", "31.02.2026", "25:61", ""},
                         {form.StartDate, form.StartTime, form.EndDate, form.EndTime, form.count})
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesTheShownDialog()
        ' The watchdog sets Abort after 5000 ms, so a dialog that never closes fails the assertion
        ' instead of hanging.
        Using form As New Ergebnis(), watchdog As New Timer() With {.Interval = 5000}
            ' Shown fires once the modal dialog is visible, so the click runs inside the
            ' ShowDialog loop.
            AddHandler form.Shown, Sub() form.OK.PerformClick()
            AddHandler watchdog.Tick, Sub() form.DialogResult = DialogResult.Abort
            watchdog.Start()
            Assert.Equal(DialogResult.Cancel, form.ShowDialog())
        End Using
    End Sub
End Class
