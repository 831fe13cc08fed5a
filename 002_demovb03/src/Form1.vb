' Polls shared values every 250 ms and shows them on the form, and lets the user write new ones
' back. Each tick reads a DINT from index 1, a REAL from index 2 and a DINT from index 3 into
' their text boxes. The two buttons parse typed text and write it to index 1 or 2. On a bad entry
' they show a message and write nothing.
Imports UserShareNet

    
Public Class Form1


    ''' <summary>
    ''' Set to 1 before each parse and cleared to 0 in Catch, so the handler can tell whether
    ''' conversion failed.
    ''' </summary>
    Private is_try_ok As Byte
    Dim temp_int32 As Integer
    Dim temp_single As Single



    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display float values after download vb.net 2008 exe program to WinPAC-8xx8 's directory   Set timer 0.25 sec
        Timer1.Interval = 250
        ' Enabling here means the first read happens about 250 ms after load.
        Timer1.Enabled = True
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim int32_val As Integer
        Dim float_value As Single
        Dim timer_value As Integer


        ' Index 1 is the slot Button_long_Click writes, so a new value appears on the next tick.
        UserShare.Get_DINT(Convert.ToUInt16(1), int32_val)
        long_val.Text = Convert.ToString(int32_val)

        UserShare.Get_REAL(Convert.ToUInt16(2), float_value)
        float_val.Text = Convert.ToString(float_value)
        UserShare.Get_DINT(Convert.ToUInt16(3), timer_value)
        timer_val.Text = Convert.ToString(timer_value)

    End Sub

    Private Sub Button_long_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_long.Click
        is_try_ok = 1
        Try
            ' Throws on non-numeric text or values outside Integer range, such as "3000000000".
            temp_int32 = Convert.ToInt32(new_long_val.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then
            Exit Sub
        End If
        UserShare.Set_DINT(Convert.ToUInt16(1), temp_int32)
    End Sub

    Private Sub Button_float_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_float.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(new_float_val.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then
            Exit Sub
        End If
        UserShare.Set_REAL(Convert.ToUInt16(2), temp_single)
    End Sub

    Private Function unicode_to_byte_array(ByVal msg As String) As Byte()
        ' Unicode string convert to byte array
        If msg.Length > 255 Then
            Return Nothing
        End If
        Dim progString() As Byte = System.Text.Encoding.GetEncoding("UTF-8").GetBytes(msg)
        Return progString

    End Function

    Private Function byte_array_tounicode(ByVal buf() As Byte) As String
        ' byte array convert to Unicode string
        Dim progString As String = System.Text.Encoding.GetEncoding("UTF-8").GetString(buf, 0, buf.Length)
        Return progString
    End Function

End Class
