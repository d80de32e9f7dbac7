''' <summary>
''' Tests Form1's call list and connection label by passing device report lines straight to the
''' component's DeviceLine, so each event is raised synchronously on the test thread instead of
''' being posted by the standard-input reader. Each test builds and shows a fresh form through
''' ShownForm and disposes it with Using.
''' </summary>
Public Class Form1Tests
	Private Const Header As String = "ÇağrıNo    Tarih                Saat             CihazSeriNo        HatNo        TelefonNumarası"

	Private Shared Function ShownForm() As Form1
		Dim form As New Form1()
		form.Show()
		Return form
	End Function

	<Fact>
	Public Sub ShowsHeaderAloneAndNoDevice()
		Using form As Form1 = ShownForm()
			Assert.Equal(New Object() {Header}, form.ListBox1.Items.Cast(Of Object)().ToArray())
			Assert.Equal("Cihaz Bagli Degil", form.lblBaglanti.Text)
			Assert.Equal(Color.Red, form.lblBaglanti.ForeColor)
		End Using
	End Sub

	<Fact>
	Public Sub ShowsDeviceConnectionThenDisconnection()
		Using form As Form1 = ShownForm()
			form.AxGCallerID_Component1.DeviceLine("connect 4711")
			Assert.Equal("Cihaz No: 4711", form.lblBaglanti.Text)
			Assert.Equal(Color.Black, form.lblBaglanti.ForeColor)

			form.AxGCallerID_Component1.DeviceLine("disconnect")
			Assert.Equal("Cihaz Bagli Degil", form.lblBaglanti.Text)
			Assert.Equal(Color.Red, form.lblBaglanti.ForeColor)
		End Using
	End Sub

	<Fact>
	Public Sub ListsCallsNewestFirstUnderHeader()
		Using form As Form1 = ShownForm()
			form.AxGCallerID_Component1.DeviceLine("connect 4711")
			form.AxGCallerID_Component1.DeviceLine("call 1 05321234567")
			form.AxGCallerID_Component1.DeviceLine("call 2 02124445566")

			' The doubled braces in {{4}} survive String.Format as \d{4}; for example, arguments
			' 2, 2 and "02124445566" yield ^2\t…4711\t2\t02124445566$.
			Dim rowPattern As String = "^{0}\t\d\d\.\d\d\.\d{{4}}    \d\d:\d\d:\d\d    4711\t{1}\t{2}$"
			Assert.Equal(3, form.ListBox1.Items.Count)
			Assert.Equal(Header, form.ListBox1.Items(0))
			' The second call must sit directly under the header, ahead of the first.
			Assert.Matches(String.Format(rowPattern, 2, 2, "02124445566"), CStr(form.ListBox1.Items(1)))
			Assert.Matches(String.Format(rowPattern, 1, 1, "05321234567"), CStr(form.ListBox1.Items(2)))
		End Using
	End Sub
End Class
