' Declares part of a Windows Forms form class: a menu-item pair with a separator, a panel holding
' two labels and a button, a timer, and private fields for a sound player, a counter and a string.
' The constructor builds the controls, and Dispose releases the shared component container before
' the base form.
Imports System.Security.Cryptography
Imports System.Security
Imports System.Web.HttpUtility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release the container only on an explicit Dispose call, and only if it was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed even when there
        ' is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer

    Dim snd As System.Media.SoundPlayer
    ''' <summary>
    ''' Starts at zero.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0
    Dim tempvalue As String
End Class
