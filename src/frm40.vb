Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm40
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs when disposing the component
        ' container throws, so the form's window handle and controls are released on every path.
        Try
            ' The disposing flag is False when this is reached from the finalizer, and other
            ' managed objects must not be touched then. components stays Nothing when nothing was
            ' ever added to it, so both checks are needed before calling into it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form.Dispose releases the window handle and disposes the controls in the form's
            ' Controls collection. It runs last, after the container above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtFB4 As System.Windows.Forms.Label
    Friend WithEvents txtFB8 As System.Windows.Forms.Label
    Friend WithEvents txtFB7 As System.Windows.Forms.Label
    Friend WithEvents txtFB6 As System.Windows.Forms.Label
    Friend WithEvents txtFB5 As System.Windows.Forms.Label
    Friend WithEvents txtFB16 As System.Windows.Forms.Label
    Friend WithEvents txtFB15 As System.Windows.Forms.Label
    Friend WithEvents txtFB14 As System.Windows.Forms.Label
    Friend WithEvents txtFB13 As System.Windows.Forms.Label
    Friend WithEvents txtFB12 As System.Windows.Forms.Label
    Friend WithEvents txtFB11 As System.Windows.Forms.Label
    Friend WithEvents txtFB10 As System.Windows.Forms.Label
    Friend WithEvents txtFB9 As System.Windows.Forms.Label
    Friend WithEvents txtFB24 As System.Windows.Forms.Label
    Friend WithEvents txtFB23 As System.Windows.Forms.Label
    Friend WithEvents txtFB22 As System.Windows.Forms.Label
    Friend WithEvents txtFB21 As System.Windows.Forms.Label
    Friend WithEvents txtFB20 As System.Windows.Forms.Label
    Friend WithEvents txtFB19 As System.Windows.Forms.Label
    Friend WithEvents txtFB18 As System.Windows.Forms.Label
    Friend WithEvents txtFB17 As System.Windows.Forms.Label
    Friend WithEvents txtFB32 As System.Windows.Forms.Label
    Friend WithEvents txtFB31 As System.Windows.Forms.Label
    Friend WithEvents txtFB30 As System.Windows.Forms.Label
    Friend WithEvents txtFB29 As System.Windows.Forms.Label
    Friend WithEvents txtFB28 As System.Windows.Forms.Label
    Friend WithEvents txtFB27 As System.Windows.Forms.Label
    Friend WithEvents txtFB26 As System.Windows.Forms.Label
    Friend WithEvents txtFB25 As System.Windows.Forms.Label
    Friend WithEvents txtFB40 As System.Windows.Forms.Label
    Friend WithEvents txtFB39 As System.Windows.Forms.Label
    Friend WithEvents txtFB38 As System.Windows.Forms.Label
    Friend WithEvents txtFB37 As System.Windows.Forms.Label
    Friend WithEvents txtFB36 As System.Windows.Forms.Label
    Friend WithEvents txtFB35 As System.Windows.Forms.Label
    Friend WithEvents txtFB34 As System.Windows.Forms.Label
    Friend WithEvents txtFB33 As System.Windows.Forms.Label

    ''' <summary>
    ''' VB runs field initializers inside the constructor before the body, so this copies language
    ''' once, just ahead of InitializeComponent. Assigning a new string to language afterwards does
    ''' not change this copy, so a form that is already open keeps the value it was built with.
    ''' </summary>
    Dim _language As String = language

    ''' <summary>
    ''' Every control field above holds Nothing until InitializeComponent assigns it. Code that
    ''' reads a panel, button or label must therefore run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
