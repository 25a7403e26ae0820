Imports Devart.Data.SQLite
Imports DevExpress.XtraGrid.Columns
Imports System.Web
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPersonal
	Inherits DevExpress.XtraEditors.XtraForm

	'Required by the Windows Form Designer

	Private myTRTable As New DataTable
	Private myFleetId As Integer = 0
	Private myCargoTable As New DataTable
	Private myLogTable As New DataTable
	Private myVisitTable As New DataTable
	Private myPaxTable As New DataTable

	Public Sub New()
		InitializeComponent()
	End Sub

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Release managed components only on an explicit Dispose, since from the finalizer they
		' may already be collected; components stays Nothing when the designer added none.
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

End Class
