''' <summary>
''' A 250 ms timer reads shared REAL slots through UserShareNet.UserShare.Get_REAL and shows them
''' with three decimals: slots 9 to 12 fill AI_Value1 to AI_Value4 and slot 1 fills AO_Value1. Each
''' of three buttons parses its text box, rejects values outside -10.0 to +10.0, and writes the
''' value with Set_REAL; Button2 writes slot 2, Button3 slot 3 and Button4 slot 4. The two fields
''' are scratch state shared by the click handlers, and each handler sets them again before using
''' them.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to 1 before each parse and to 0 when Convert.ToSingle throws; the click handler exits on
    ''' 0.
    ''' </summary>
    Dim is_try_ok As Byte
    ''' <summary>
    ''' Carries the parsed value from the parse to the range check and the write within one click.
    ''' </summary>
    Dim temp_single As Single
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 250
        Timer1.Enabled = True
    End Sub

    Private Sub ScanAI()
        Dim ans As Single
        ans = 0.0
        UserShareNet.UserShare.Get_REAL(Convert.ToUInt16(9), ans)
        ' The "0.000" format rounds to three decimal places, so 1.23456 displays as 1.235.
        AI_Value1.Text = ans.ToString("0.000")

        UserShareNet.UserShare.Get_REAL(Convert.ToUInt16(10), ans)
        AI_Value2.Text = ans.ToString("0.000")

        UserShareNet.UserShare.Get_REAL(Convert.ToUInt16(11), ans)
        AI_Value3.Text = ans.ToString("0.000")

        UserShareNet.UserShare.Get_REAL(Convert.ToUInt16(12), ans)
        AI_Value4.Text = ans.ToString("0.000")

        UserShareNet.UserShare.Get_REAL(Convert.ToUInt16(1), ans)
        AO_Value1.Text = ans.ToString("0.000")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ScanAI()
    End Sub

    ''' <summary>
    ''' Returns 1 for values from -10.0 to +10.0 inclusive, so 10.0 passes and 10.01 fails with a
    ''' message and a 0.
    ''' </summary>
    Private Function check_87024(ByVal float_val As Single) As Byte
        If float_val > 10.0 Or float_val < -10.0 Then
            MsgBox("Value should be between -10.0 to +10.0 !")
            Return 0
        End If
        Return 1
    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        is_try_ok = 1
        Try
            ' Text that is not a number, including an empty box, throws here and skips the write.
            temp_single = Convert.ToSingle(AO_Value4.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If 0 = is_try_ok Then Exit Sub

        If 0 = check_87024(temp_single) Then
            Exit Sub
        End If
        'Send Data
        UserShareNet.UserShare.Set_REAL(Convert.ToUInt16(4), temp_single)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(AO_Value3.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If 0 = is_try_ok Then Exit Sub

        If 0 = check_87024(temp_single) Then
            Exit Sub
        End If
        'Send Data
        UserShareNet.UserShare.Set_REAL(Convert.ToUInt16(3), temp_single)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(AO_Value2.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If 0 = is_try_ok Then Exit Sub

        If 0 = check_87024(temp_single) Then
            Exit Sub
        End If
        'Send Data
        UserShareNet.UserShare.Set_REAL(Convert.ToUInt16(2), temp_single)
    End Sub
End Class
