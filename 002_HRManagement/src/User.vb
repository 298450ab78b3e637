Imports System.Data.OleDb
Partial Public Class User
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private sda As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter
    Private ds As System.Data.DataSet = New System.Data.DataSet
    Private flag As Boolean = True
    Private sdaCos As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter
    Private dsCos As System.Data.DataSet = New System.Data.DataSet


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' False when run from the finalizer; other managed objects may already be finalized then,
        ' so components is only disposed on an explicit Dispose.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base form always does its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
