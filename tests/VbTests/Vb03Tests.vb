Imports System.Windows.Forms
Imports demo_vb03
Imports Xunit

''' <summary>
''' Checks the long, float and timer boxes against DINT 1, REAL 2 and DINT 3, and the two reset
''' buttons that write DINT 1 and REAL 2.
''' </summary>
Public Class Vb03Tests
    <Fact>
    Public Sub Dint1Real2AndDint3ShowInTheirBoxes()
        Share("DINT 1 -42", "REAL 2 2.5", "DINT 3 1500")
        Using form As New Form1()
            form.Show()
            ' timer_val showing 1500 is the sign that a tick has read the file.
            Assert.True(WaitFor(Function() form.timer_val.Text = "1500"))
            Assert.Equal("-42", form.long_val.Text)
            ' Unlike the analog boxes of the other form, 2.5 shows with no fixed count of
            ' decimals.
            Assert.Equal("2.5", form.float_val.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetButtonsWriteDint1AndReal2()
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            form.new_long_val.Text = "123456"
            form.new_float_val.Text = "-7.25"
            Assert.Null(ClickAndCloseMessage(form.Button_long))
            Assert.Null(ClickAndCloseMessage(form.Button_float))
        End Using
        ' Each button writes only its own line: DINT 1 from the long box and REAL 2 from the float
        ' box.
        Assert.Equal({"DINT 1 123456", "REAL 2 -7.25"}, Lines(path))
    End Sub

    ' Text that is no whole number, or an empty float box, shows "Wrong value !" and writes nothing.
    <Theory>
    <InlineData("Button_long", "new_long_val", "12.5")>
    <InlineData("Button_float", "new_float_val", "")>
    Public Sub BadTextShowsWrongValueAndWritesNothing(button As String, box As String, text As String)
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            ' The boxes and buttons are found by Name among the form's direct child controls.
            form.Controls(box).Text = text
            ' "12.5" is refused for the whole-number box, and an empty float box is refused too;
            ' both raise the same message.
            Assert.Equal("Wrong value !", ClickAndCloseMessage(CType(form.Controls(button), Button)))
        End Using
        ' No file was created, so no value reached it.
        Assert.Empty(Lines(path))
    End Sub
End Class
