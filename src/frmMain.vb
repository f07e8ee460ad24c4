' Partial main form class that declares public result, counter and integer-pair list fields, and
' handles designer setup and disposal.
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Public results As New ArrayList
	Public success As Integer = 0
	Public fail As Integer = 0
	Public openPanels As New ArrayList
	Public zadFail As New List(Of KeyValuePair(Of Integer, Integer))
	Public checkTime As New KeyValuePair(Of Integer, Integer)
	Public zadTimerTime As Integer = 0
	Public zadTimer As New List(Of KeyValuePair(Of Integer, Integer))

	#Region "initialize"
	Public Sub New()
		InitializeComponent()
	End Sub
	#End Region

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			' Components are released only on an explicit Dispose, not during finalization, and
			' only if the designer created a container.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			' Being in Finally, the base form is released even if disposing the components throws.
			MyBase.Dispose(disposing)
		End Try
	End Sub
End Class
