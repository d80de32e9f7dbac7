' Stand-in for the GCallerID USB caller ID device and its ActiveX control (AxGCallerID1C),
' which cannot be had here: no COM, no device. What the device would report comes as lines
' on the program's standard input: "connect SERIAL", "disconnect", "call LINE [NUMBER]".

Public Class IGCallerID_ComponentEvents_OnDeviceConnectionEvent
	Public devSerialNo As String
End Class

Public Class IGCallerID_ComponentEvents_OnDeviceDisconnectedEvent
End Class

Public Class IGCallerID_ComponentEvents_OnCallerIDEvent
	Public callDate As String
	Public callTime As String
	Public devSerialNo As String
	Public lineNo As String
	Public phoneNo As String
End Class

Public Class AxGCallerID_Component
	Inherits Control
	Implements ISupportInitialize

	Public Property OcxState As AxHost.State

	Public Event OnDeviceConnection(ByVal sender As Object, ByVal e As IGCallerID_ComponentEvents_OnDeviceConnectionEvent)
	Public Event OnDeviceDisconnected(ByVal sender As Object, ByVal e As IGCallerID_ComponentEvents_OnDeviceDisconnectedEvent)
	Public Event OnCallerID(ByVal sender As Object, ByVal e As IGCallerID_ComponentEvents_OnCallerIDEvent)

	Private devSerialNo As String = ""
	Private uiContext As SynchronizationContext

	Public Sub BeginInit() Implements ISupportInitialize.BeginInit
	End Sub

	Public Sub EndInit() Implements ISupportInitialize.EndInit
		uiContext = SynchronizationContext.Current
		Dim reader As New Thread(AddressOf ReadStandardInput)
		reader.IsBackground = True
		reader.Start()
	End Sub

	Private Sub ReadStandardInput()
		Dim line As String = Console.In.ReadLine()
		Do While line IsNot Nothing
			uiContext.Post(Sub(state) DeviceLine(CStr(state)), line)
			line = Console.In.ReadLine()
		Loop
	End Sub

	' Raises the event that one line of the device's report stands for; other lines are ignored.
	Public Sub DeviceLine(ByVal line As String)
		Dim words() As String = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
		If words.Length = 2 AndAlso words(0) = "connect" Then
			devSerialNo = words(1)
			RaiseEvent OnDeviceConnection(Me, New IGCallerID_ComponentEvents_OnDeviceConnectionEvent With {.devSerialNo = devSerialNo})
		ElseIf words.Length = 1 AndAlso words(0) = "disconnect" Then
			devSerialNo = ""
			RaiseEvent OnDeviceDisconnected(Me, New IGCallerID_ComponentEvents_OnDeviceDisconnectedEvent())
		ElseIf (words.Length = 2 OrElse words.Length = 3) AndAlso words(0) = "call" Then
			Dim received As Date = Date.Now
			RaiseEvent OnCallerID(Me, New IGCallerID_ComponentEvents_OnCallerIDEvent With {
				.callDate = received.ToString("dd.MM.yyyy", CultureInfo.InvariantCulture),
				.callTime = received.ToString("HH:mm:ss", CultureInfo.InvariantCulture),
				.devSerialNo = devSerialNo,
				.lineNo = words(1),
				.phoneNo = If(words.Length = 3, words(2), "")})
		End If
	End Sub
End Class
