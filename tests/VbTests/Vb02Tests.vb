Imports demo_vb02
Imports Xunit

''' <summary>
''' Checks that REAL lines show in the analog boxes and that the Go buttons check their text and
''' write REAL lines.
''' </summary>
Public Class Vb02Tests
    <Fact>
    Public Sub Reals9To12And1ShowInTheAnalogBoxes()
        Share("REAL 9 -9.5", "REAL 10 3", "REAL 11 0.0005", "REAL 12 -10", "REAL 1 7.125")
        Using form As New Form1()
            form.Show()
            ' AO_Value1 filling in is the sign that the timer has read the file; its value 7.125
            ' shows as given, without padding.
            Assert.True(WaitFor(Function() form.AO_Value1.Text = "7.125"))
            ' The input boxes use three decimals: 0.0005 shows as 0.001 and -9.5 as -9.500, with a
            ' point because Share sets the invariant culture.
            Assert.Equal({"-9.500", "3.000", "0.001", "-10.000"},
                         {form.AI_Value1.Text, form.AI_Value2.Text, form.AI_Value3.Text, form.AI_Value4.Text})
        End Using
    End Sub

    <Fact>
    Public Sub GoButtonsWriteTheirBoxesToReals2To4()
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            form.AO_Value2.Text = "-10.0"
            form.AO_Value3.Text = "4.75"
            form.AO_Value4.Text = "0"
            ' Nothing means no message box opened, so the value was accepted.
            Assert.Null(ClickAndCloseMessage(form.Button2))
            Assert.Null(ClickAndCloseMessage(form.Button3))
            Assert.Null(ClickAndCloseMessage(form.Button4))
        End Using
        ' "-10.0" comes back as "REAL 2 -10": the text is parsed and the number written, not the
        ' text as typed, and -10 itself lies inside the range.
        Assert.Equal({"REAL 2 -10", "REAL 3 4.75", "REAL 4 0"}, Lines(path))
    End Sub

    <Theory>
    <InlineData("ten", "Wrong value !")>
    <InlineData("-10.01", "Value should be between -10.0 to +10.0 !")>
    <InlineData("10.5", "Value should be between -10.0 to +10.0 !")>
    Public Sub BadTextShowsAMessageAndWritesNothing(text As String, message As String)
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            form.AO_Value4.Text = text
            ' -10.01 and 10.5 fall just outside -10 to 10, while "ten" does not parse at all, so
            ' each gets a different message.
            Assert.Equal(message, ClickAndCloseMessage(form.Button4))
        End Using
        ' Share made no file, so an empty result means nothing was written.
        Assert.Empty(Lines(path))
    End Sub
End Class
