Imports System.Object
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System
Imports UserShareNet

''' <summary>
''' Demo form that mirrors shared user-area variables as lamps and sets outputs 1 to 4 and the mode.
''' </summary>
Public Class Form1
	''' <summary>
	''' The mode is read only once here, so later changes to address 21 from elsewhere do not show
	''' in the selector.
	''' </summary>
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' Setting Up and Enable a Timer
		' You also can put this configuration under form editor property ( ^Q )
		Timer1.Interval = 250 '250 millisecond
		' Ticks run on the UI thread, so the lamp updates need no locking.
		Timer1.Enabled = True 'Start this timer


		' Rreading Numeric Variable value from Share user area
		' Here we assign Address of User define variable, 21 here
		' We also can put address access parameter use the same address as OPC. Visit OPC readme file
		' Due to typecase required by this func, you need to provide temporary value 
		Dim Mode As Int32
		UserShareNet.UserShare.Get_DINT(21, Mode)

		' Only modes 1 to 3 match the three selector items; any other stored value leaves the
		' selector empty and address 21 unchanged.
		If Mode >= 1 And Mode <= 3 Then
			' Setting SelectedIndex raises SelectedIndexChanged, which writes the same mode back
			' to address 21. For example, Mode 2 selects index 1 and stores 2 again.
			ComboBox1.SelectedIndex = Mode - 1
		End If

	End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

		ScanDI()
		ScanDO()

	End Sub
	''' <summary>
	''' Output lamps read boolean addresses 1 to 8, the same addresses the ON and OFF buttons write,
	''' so a click shows at the next tick, up to 250 ms later.
	''' </summary>
	Private Sub ScanDO()

		' Rreading Boolean value from Share user area
		' Here we assign Address of User define variable, here it starts with 0 go up to 31
		' We also can put address access parameter use the same address as OPC. Visit OPC readme file
		' Due to typecase required by this func, you need to provide temporary value 
		Dim value As Byte
		UserShareNet.UserShare.Get_BOOL(1, value)

		' Any value other than 1 shows as off.
		If (value = 1) Then
			PanelDO1.BackColor = Color.LightGreen
		Else
			PanelDO1.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(2, value)

		If (value = 1) Then
			PanelDO2.BackColor = Color.LightGreen
		Else
			PanelDO2.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(3, value)

		If (value = 1) Then
			PanelDO3.BackColor = Color.LightGreen
		Else
			PanelDO3.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(4, value)

		If (value = 1) Then
			PanelDO4.BackColor = Color.LightGreen
		Else
			PanelDO4.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(5, value)

		If (value = 1) Then
			PanelDO5.BackColor = Color.LightGreen
		Else
			PanelDO5.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(6, value)

		If (value = 1) Then
			PanelDO6.BackColor = Color.LightGreen
		Else
			PanelDO6.BackColor = Color.DarkGreen
		End If

		UserShareNet.UserShare.Get_BOOL(7, value)

		If (value = 1) Then
			PanelDO7.BackColor = Color.LightGreen
		Else
			PanelDO7.BackColor = Color.DarkGreen
		End If


		UserShareNet.UserShare.Get_BOOL(8, value)

		If (value = 1) Then
			PanelDO8.BackColor = Color.LightGreen
		Else
			PanelDO8.BackColor = Color.DarkGreen
		End If

	End Sub
	''' <summary>
	''' Input lamps read boolean addresses 9 to 16, which nothing in this form writes.
	''' </summary>
	Private Sub ScanDI()

		' Rreading Boolean value from Share user area
		' Here we assign Address of User define variable, here it starts with 0 go up to 31
		' We also can put address access parameter use the same address as OPC. Visit OPC readme file
		' Due to typecase required by this func, you need to provide temporary value 
		Dim value As Byte
		UserShareNet.UserShare.Get_BOOL(9, value)

		If (value = 1) Then
			PanelDI1.BackColor = Color.Red
		Else
			PanelDI1.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(10, value)

		If (value = 1) Then
			PanelDI2.BackColor = Color.Red
		Else
			PanelDI2.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(11, value)

		If (value = 1) Then
			PanelDI3.BackColor = Color.Red
		Else
			PanelDI3.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(12, value)

		If (value = 1) Then
			PanelDI4.BackColor = Color.Red
		Else
			PanelDI4.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(13, value)

		If (value = 1) Then
			PanelDI5.BackColor = Color.Red
		Else
			PanelDI5.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(14, value)

		If (value = 1) Then
			PanelDI6.BackColor = Color.Red
		Else
			PanelDI6.BackColor = Color.DarkRed
		End If

		UserShareNet.UserShare.Get_BOOL(15, value)

		If (value = 1) Then
			PanelDI7.BackColor = Color.Red
		Else
			PanelDI7.BackColor = Color.DarkRed
		End If


		UserShareNet.UserShare.Get_BOOL(16, value)

		If (value = 1) Then
			PanelDI8.BackColor = Color.Red
		Else
			PanelDI8.BackColor = Color.DarkRed
		End If

	End Sub
	Private Sub ON_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ON_01.Click

		UserShareNet.UserShare.Set_BOOL(1, 1)

	End Sub
	Private Sub ON_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ON_02.Click

		UserShareNet.UserShare.Set_BOOL(2, 1)

	End Sub

	Private Sub ON_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ON_03.Click

		UserShareNet.UserShare.Set_BOOL(3, 1)

	End Sub
	Private Sub ON_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ON_04.Click

		UserShareNet.UserShare.Set_BOOL(4, 1)

	End Sub

	Private Sub OFF_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFF_01.Click

		UserShareNet.UserShare.Set_BOOL(1, 0)

	End Sub
	Private Sub OFF_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFF_02.Click

		UserShareNet.UserShare.Set_BOOL(2, 0)

	End Sub

	Private Sub OFF_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFF_03.Click

		UserShareNet.UserShare.Set_BOOL(3, 0)

	End Sub
	Private Sub OFF_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFF_04.Click

		UserShareNet.UserShare.Set_BOOL(4, 0)

	End Sub
	Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


		' Index 0 to 2 becomes mode 1 to 3, the inverse of the mapping in Form1_Load.
		UserShareNet.UserShare.Set_DINT(21, ComboBox1.SelectedIndex + 1)
	End Sub
End Class
