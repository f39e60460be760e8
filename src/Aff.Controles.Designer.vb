Partial Class Aff
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents Command8 As System.Windows.Forms.Button
	Public WithEvents Command7 As System.Windows.Forms.Button
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents anpr As System.Windows.Forms.TextBox
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents anrs As System.Windows.Forms.TextBox
	Public WithEvents Dt As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents geolatactu As System.Windows.Forms.TextBox
	Public WithEvents geolonactu As System.Windows.Forms.TextBox
	Public WithEvents geolat As System.Windows.Forms.TextBox
	Public WithEvents geolon As System.Windows.Forms.TextBox
	Public WithEvents minute_Renamed As System.Windows.Forms.TextBox
	Public WithEvents hour_Renamed As System.Windows.Forms.TextBox
	Public WithEvents Year_Renamed As System.Windows.Forms.TextBox
	Public WithEvents Month_Renamed As System.Windows.Forms.TextBox
	Public WithEvents Day_Renamed As System.Windows.Forms.TextBox
	Public WithEvents EnregTxt As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents tt As System.Windows.Forms.TextBox
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents _Label11_12 As System.Windows.Forms.Label
	Public WithEvents _Label11_13 As System.Windows.Forms.Label
	Public WithEvents _Label11_14 As System.Windows.Forms.Label
	Public WithEvents _Label11_15 As System.Windows.Forms.Label
	Public WithEvents _Label11_16 As System.Windows.Forms.Label
	Public WithEvents _Label11_17 As System.Windows.Forms.Label
	Public WithEvents _Label11_18 As System.Windows.Forms.Label
	Public WithEvents _Label11_19 As System.Windows.Forms.Label
	Public WithEvents _Label11_20 As System.Windows.Forms.Label
	Public WithEvents _Label11_21 As System.Windows.Forms.Label
	Public WithEvents _Label11_22 As System.Windows.Forms.Label
	Public WithEvents _Label11_23 As System.Windows.Forms.Label
	Public WithEvents _Label13_12 As System.Windows.Forms.Label
	Public WithEvents _Label13_13 As System.Windows.Forms.Label
	Public WithEvents _Label13_14 As System.Windows.Forms.Label
	Public WithEvents _Label13_15 As System.Windows.Forms.Label
	Public WithEvents _Label13_16 As System.Windows.Forms.Label
	Public WithEvents _Label13_17 As System.Windows.Forms.Label
	Public WithEvents _Label13_18 As System.Windows.Forms.Label
	Public WithEvents _Label13_19 As System.Windows.Forms.Label
	Public WithEvents _Label13_20 As System.Windows.Forms.Label
	Public WithEvents _Label13_21 As System.Windows.Forms.Label
	Public WithEvents _Label13_22 As System.Windows.Forms.Label
	Public WithEvents _Label13_23 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_12 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_13 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_14 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_15 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_16 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_17 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_18 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_19 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_20 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_21 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_22 As System.Windows.Forms.Label
	Public WithEvents _AffRecap_23 As System.Windows.Forms.Label
	Public WithEvents _Label14_12 As System.Windows.Forms.Label
	Public WithEvents _Label14_13 As System.Windows.Forms.Label
	Public WithEvents _Label14_14 As System.Windows.Forms.Label
	Public WithEvents _Label14_15 As System.Windows.Forms.Label
	Public WithEvents _Label14_16 As System.Windows.Forms.Label
	Public WithEvents _Label14_17 As System.Windows.Forms.Label
	Public WithEvents _Label14_18 As System.Windows.Forms.Label
#End Region 
End Class
