<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.AxGCallerID_Component1 = New AxGCallerID1C.AxGCallerID_Component()
		Me.lblGCallerID = New System.Windows.Forms.Label()
		Me.lblSlogan = New System.Windows.Forms.Label()
		Me.lblBaglanti = New System.Windows.Forms.Label()
		Me.ListBox1 = New System.Windows.Forms.ListBox()
		Me.lbllink = New System.Windows.Forms.Label()
		CType(Me.AxGCallerID_Component1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'AxGCallerID_Component1
		'
		Me.AxGCallerID_Component1.Location = New System.Drawing.Point(560, 12)
		Me.AxGCallerID_Component1.Name = "AxGCallerID_Component1"
		Me.AxGCallerID_Component1.OcxState = CType(resources.GetObject("AxGCallerID_Component1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxGCallerID_Component1.Size = New System.Drawing.Size(36, 40)
		Me.AxGCallerID_Component1.TabIndex = 0
		'
		'lblGCallerID
		'
		Me.lblGCallerID.AutoSize = True
		Me.lblGCallerID.BackColor = System.Drawing.Color.Red
		Me.lblGCallerID.Font = New System.Drawing.Font("Cambria", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblGCallerID.ForeColor = System.Drawing.Color.White
		Me.lblGCallerID.Location = New System.Drawing.Point(26, 12)
		Me.lblGCallerID.Name = "lblGCallerID"
		Me.lblGCallerID.Size = New System.Drawing.Size(167, 38)
		Me.lblGCallerID.TabIndex = 1
		Me.lblGCallerID.Text = " GCallerID "
		Me.lblGCallerID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSlogan
		'
		Me.lblSlogan.AutoSize = True
		Me.lblSlogan.Font = New System.Drawing.Font("Cambria", 10.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblSlogan.Location = New System.Drawing.Point(16, 61)
		Me.lblSlogan.Name = "lblSlogan"
		Me.lblSlogan.Size = New System.Drawing.Size(192, 22)
		Me.lblSlogan.TabIndex = 2
		Me.lblSlogan.Text = "CRM Uygulamaları İçin"
		'
		'lblBaglanti
		'
		Me.lblBaglanti.AutoSize = True
		Me.lblBaglanti.Font = New System.Drawing.Font("Cambria", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblBaglanti.ForeColor = System.Drawing.Color.Red
		Me.lblBaglanti.Location = New System.Drawing.Point(12, 559)
		Me.lblBaglanti.Name = "lblBaglanti"
		Me.lblBaglanti.Size = New System.Drawing.Size(143, 22)
		Me.lblBaglanti.TabIndex = 3
		Me.lblBaglanti.Text = "Cihaz Bagli Degil"
		'
		'ListBox1
		'
		Me.ListBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.ListBox1.BackColor = System.Drawing.Color.Black
		Me.ListBox1.Font = New System.Drawing.Font("Cambria", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.ListBox1.ForeColor = System.Drawing.Color.White
		Me.ListBox1.FormattingEnabled = True
		Me.ListBox1.ItemHeight = 21
		Me.ListBox1.Location = New System.Drawing.Point(1, 114)
		Me.ListBox1.Name = "ListBox1"
		Me.ListBox1.Size = New System.Drawing.Size(644, 445)
		Me.ListBox1.TabIndex = 4
		'
		'lbllink
		'
		Me.lbllink.AutoSize = True
		Me.lbllink.Font = New System.Drawing.Font("Cambria", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbllink.Location = New System.Drawing.Point(463, 559)
		Me.lbllink.Name = "lbllink"
		Me.lbllink.Size = New System.Drawing.Size(165, 22)
		Me.lbllink.TabIndex = 5
		Me.lbllink.Text = "www.callerdevice.example"
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(640, 587)
		Me.Controls.Add(Me.lbllink)
		Me.Controls.Add(Me.ListBox1)
		Me.Controls.Add(Me.lblBaglanti)
		Me.Controls.Add(Me.lblSlogan)
		Me.Controls.Add(Me.lblGCallerID)
		Me.Controls.Add(Me.AxGCallerID_Component1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "GCallerID Test Programı"
		CType(Me.AxGCallerID_Component1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents AxGCallerID_Component1 As AxGCallerID1C.AxGCallerID_Component
	Friend WithEvents lblGCallerID As System.Windows.Forms.Label
	Friend WithEvents lblSlogan As System.Windows.Forms.Label
	Friend WithEvents lblBaglanti As System.Windows.Forms.Label
	Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
	Friend WithEvents lbllink As System.Windows.Forms.Label

End Class
