' Holds the Windows form's controls, including text boxes, buttons, a label and a data grid, plus
' shared form state: a DataSet, a row index, an SQL string, a Boolean flag and an OLE DB
' connection.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class nhap
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, and only when the
            ' container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally means the base form is still disposed if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tid As System.Windows.Forms.TextBox
    Friend WithEvents Bloc As System.Windows.Forms.Button
    Friend WithEvents ldv As System.Windows.Forms.TextBox
    Friend WithEvents lmadv As System.Windows.Forms.Label
    Friend WithEvents bthungt As System.Windows.Forms.Button
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView

    Private ds As New DataSet
    Private CurrentRow As Integer
    Dim msql As String
    Dim bgmoi As Boolean = False

    ''' <summary>
    ''' The connection is created here with no connection string set.
    ''' </summary>
    Dim con As New OleDbConnection
End Class
