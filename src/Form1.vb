''' <summary>
''' Displays caller-ID events from an ActiveX device component: on load a header row goes to list
''' index 0, connection events recolour and reword a status label, and each incoming call gets a
''' running number and is inserted directly under the header, so the newest call is listed first.
''' </summary>
Public Class Form1

	''' <summary>
	''' Starts at 0 and is raised before each insert, so the first call is numbered 1; it is never
	''' reset.
	''' </summary>
	Public sayac As Integer

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		AxGCallerID_Component1.Visible = False
		' The header must exist before any call arrives, because inserting at index 1 into an
		' empty list throws.
		ListBox1.Items.Insert(0, "ÇağrıNo" + "    Tarih" + "                Saat" + "             CihazSeriNo " + "       HatNo" + "        TelefonNumarası")
	End Sub

	Private Sub AxGCallerID_Component1_OnDeviceConnection(ByVal sender As Object, ByVal e As AxGCallerID1C.IGCallerID_ComponentEvents_OnDeviceConnectionEvent) Handles AxGCallerID_Component1.OnDeviceConnection
		Me.lblBaglanti.ForeColor = Color.Black
		Me.lblBaglanti.Text = "Cihaz No: " + e.devSerialNo
	End Sub

	Private Sub AxGCallerID_Component1_OnDeviceDisconnected(ByVal sender As Object, ByVal e As AxGCallerID1C.IGCallerID_ComponentEvents_OnDeviceDisconnectedEvent) Handles AxGCallerID_Component1.OnDeviceDisconnected
		Me.lblBaglanti.ForeColor = Color.Red
		Me.lblBaglanti.Text = "Cihaz Bagli Degil"
	End Sub

	Private Sub AxGCallerID_Component1_OnCallerID(ByVal sender As Object, ByVal e As AxGCallerID1C.IGCallerID_ComponentEvents_OnCallerIDEvent) Handles AxGCallerID_Component1.OnCallerID
		sayac = sayac + 1

		' Index 1 keeps the header on top; after calls 1 and 2 the order is header, 2, 1.
		Me.ListBox1.Items.Insert(1,
								sayac &
								vbTab & e.callDate &
								"    " & e.callTime &
								"    " & e.devSerialNo &
								vbTab & e.lineNo &
								vbTab & e.phoneNo)

	End Sub

	Private Sub lbllink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbllink.Click
		Process.Start("http://www.callerdevice.example")
	End Sub
End Class
