Imports System.Data.OleDb
Imports System.Math
Imports BlueActivity.Controls
Imports System.Management
Imports System.Drawing.Drawing2D.Matrix
Imports System.Drawing.Imaging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Declaration"
#End Region


End Class
