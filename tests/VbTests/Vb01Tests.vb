Imports System.Drawing
Imports System.Windows.Forms
Imports demo_vb01
Imports Xunit

''' <summary>
''' Drives the form from the file that Share names through USERSHARE_FILE, checking the lamps it
''' reads from BOOL lines and the BOOL lines its buttons write back.
''' </summary>
Public Class Vb01Tests
    <Fact>
    Public Sub Bools9To16LightDI1To8AndBools1To8LightDO1To8()
        ' Only exactly 1 lights a lamp: the 2 at BOOL 13 leaves DI5 off.
        Share("BOOL 9 1", "BOOL 12 1", "BOOL 13 2", "BOOL 15 1", "BOOL 1 0", "BOOL 2 1", "BOOL 3 1", "BOOL 7 1")
        Using form As New Form1()
            form.Show()
            ' The form reads the file on its timer tick, so the lamps change only while WaitFor
            ' pumps the message loop; DO7 turning light green (BOOL 7 is 1) is the sign that a
            ' tick has run, and the asserts below then check every lamp.
            Assert.True(WaitFor(Function() form.PanelDO7.BackColor = Color.LightGreen))
            Dim di As Panel() = {form.PanelDI1, form.PanelDI2, form.PanelDI3, form.PanelDI4, form.PanelDI5, form.PanelDI6, form.PanelDI7, form.PanelDI8}
            Dim dout As Panel() = {form.PanelDO1, form.PanelDO2, form.PanelDO3, form.PanelDO4, form.PanelDO5, form.PanelDO6, form.PanelDO7, form.PanelDO8}
            Dim onColor As Color = Color.Red, offColor As Color = Color.DarkRed
            ' Worked case: BOOL 9, 12 and 15 hold 1, so DI1, DI4 and DI7 go red; BOOL 13 holds 2,
            ' so DI5 stays dark red; BOOL 10, 11, 14 and 16 are absent and stay dark too.
            Assert.Equal({onColor, offColor, offColor, onColor, offColor, offColor, onColor, offColor}, di.Select(Function(p) p.BackColor))
            onColor = Color.LightGreen
            offColor = Color.DarkGreen
            ' BOOL 1 holds 0, so DO1 is dark green; BOOL 2, 3 and 7 hold 1, so DO2, DO3 and DO7
            ' light up.
            Assert.Equal({offColor, onColor, onColor, offColor, offColor, offColor, onColor, offColor}, dout.Select(Function(p) p.BackColor))
        End Using
    End Sub

    <Fact>
    Public Sub OneAndZeroButtonsWriteBools1To4()
        ' With no lines Share writes no file, so anything Lines returns afterwards was written by
        ' the form.
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            For Each button As Button In {form.ON_01, form.ON_02, form.ON_03, form.ON_04}
                button.PerformClick()
            Next
            ' Only four lines remain after the OFF clicks, so a write to an index already in the
            ' file replaces that line rather than adding another.
            Assert.Equal({"BOOL 1 1", "BOOL 2 1", "BOOL 3 1", "BOOL 4 1"}, Lines(path))
            For Each button As Button In {form.OFF_01, form.OFF_02, form.OFF_03, form.OFF_04}
                button.PerformClick()
            Next
            Assert.Equal({"BOOL 1 0", "BOOL 2 0", "BOOL 3 0", "BOOL 4 0"}, Lines(path))
        End Using
    End Sub

    <Fact>
    Public Sub PickingAModeWritesItToDint21()
        Dim path As String = Share()
        Using form As New Form1()
            form.Show()
            ' Index 0 is written as mode 1, one more than the index, which matches stored 3
            ' selecting index 2 in the theory below.
            form.ComboBox1.SelectedIndex = 0
        End Using
        Assert.Equal({"DINT 21 1"}, Lines(path))
    End Sub

    ' A stored mode 1 to 3 is selected again; any other leaves the box empty and DINT 21 as it was.
    <Theory>
    <InlineData(3, 2)>
    <InlineData(7, -1)>
    Public Sub TheStoredModeIsSelectedAtStart(stored As Integer, index As Integer)
        Dim path As String = Share("DINT 21 " & stored)
        Using form As New Form1()
            form.Show()
            ' Worked case: stored 3 selects index 2; stored 7 is outside 1 to 3 and leaves the
            ' index at -1.
            Assert.Equal(index, form.ComboBox1.SelectedIndex)
        End Using
        ' The file still holds exactly the one line it started with, so selecting the stored mode
        ' at start adds no line and leaves DINT 21 unchanged.
        Assert.Equal({"DINT 21 " & stored}, Lines(path))
    End Sub
End Class
