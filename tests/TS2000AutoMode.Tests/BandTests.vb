''' <summary>
''' Checks each of the four band pages against the radio's stored AS lines by reading, writing and
''' clearing the page. Every body runs inside Ui.Run. Values come from Bands.NewLines, which returns
''' different lines on each call, so a page or radio left over from an earlier step shows up as a
''' mismatch.
''' </summary>
Public Class BandTests

    <Theory, InlineData("Hf"), InlineData("Vhf"), InlineData("Uhf"), InlineData("Ghz")>
    Public Sub ReadFillsThePageFromTheRadio(band As String)
        Ui.Run(Sub()
                   Dim lines = Bands.NewLines(band)
                   Radio.Store(lines)
                   Ui.Click("btnRead" & band)
                   Assert.Equal(Bands.RowsFor(band, lines), Bands.Rows(band))
               End Sub)
    End Sub

    <Theory, InlineData("Hf"), InlineData("Vhf"), InlineData("Uhf"), InlineData("Ghz")>
    Public Sub WriteStoresThePageInTheRadioAndReadsItBack(band As String)
        Ui.Run(Sub()
                   Dim lines = Bands.NewLines(band)
                   Bands.Type(band, lines)
                   ' The radio first gets a second, different set of lines, so the Held check
                   ' passes only if the write replaced them with the typed ones.
                   Radio.Store(Bands.NewLines(band))
                   Ui.Click("btnWrite" & band)
                   Assert.Equal(lines, Radio.Held(band))
                   Assert.Equal(Bands.RowsFor(band, lines), Bands.Rows(band))
               End Sub)
    End Sub

    <Theory, InlineData("Hf"), InlineData("Vhf"), InlineData("Uhf"), InlineData("Ghz")>
    Public Sub ClearAllEmptiesThatPageOnly(band As String)
        Ui.Run(Sub()
                   For Each other In Bands.Names
                       Bands.Type(other, Bands.NewLines(other))
                   Next
                   Ui.Click("btnClear" & band & "Form")
                   For Each other In Bands.Names
                       ' A page must be entirely empty exactly when it is the clicked one; the
                       ' other pages were just typed with values, so any of them being cleared
                       ' fails.
                       Assert.Equal(other = band, Bands.Rows(other).All(Function(row) row.All(Function(text) text = "")))
                   Next
               End Sub)
    End Sub

End Class
