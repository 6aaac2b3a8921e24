Imports System.Data
Imports System.Data.OleDb
Imports EnhancedGlassButton
Imports Dotnetrix.Controls
Imports System.Drawing.Drawing2D
Imports System.Net.Mail

Imports System
Imports System.Runtime.Serialization.Formatters.Binary
<Microsoft.VisualBasic.ComClass("ed869c00-5e06-493c-9bc8-93d77c28195b", "eaf8557c-94a2-4732-8b0b-de87afbdeb1e", "3089529a-6501-428e-bd94-9be14faf7521")> Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this IContainer are disposed when the container is disposed, so
    ''' non-visual parts registered with it, such as tooltips, image lists and context menus, end
    ''' their life together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ColorWithAlpha41 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha56 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha54 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha50 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha58 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha52 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha53 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha38 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha39 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha59 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha61 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha63 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha65 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha66 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha5 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents flpShock2 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' Each of these two context menus carries a single ChangeWeightFactor item. When one menu is
    ''' attached to several controls, its SourceControl property reports which control opened it.
    ''' That is how a Click handler can tell the target apart.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeWeightFactorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeWeightFactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorWithAlpha26 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha68 As BlueActivity.Controls.ColorWithAlpha
    ''' <summary>
    ''' PrintPreviewDialog shows its Document by running that document's print loop into a preview.
    ''' The same PrintPage handler therefore draws both the preview and the real printout. Each run
    ''' starts a new page sequence from the first page, and the dialog has nothing to show until
    ''' Document is set.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents AlphaGradientPanel5 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents lblInstructionShock As System.Windows.Forms.Label
    Friend WithEvents flpShock As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ColorWithAlpha69 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha70 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha25 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha60 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColorWithAlpha71 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha81 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha78 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha84 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha76 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha73 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha74 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha87 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha90 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha91 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha94 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha95 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha96 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha100 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha101 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha102 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha99 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha98 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha97 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha103 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha104 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha55 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha6 As BlueActivity.Controls.ColorWithAlpha
    ''' <summary>
    ''' An ImageList scales every image to its ImageSize and ColorDepth when the image is added.
    ''' Images are reached by index or key, so reordering the images breaks any lookup that uses an
    ''' index. This also applies to ImageList2 and ImageList4.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents GlassButton1 As GlassButton
    Friend WithEvents btnNext As GlassButton
    Friend WithEvents GlassButton3 As GlassButton
    Friend WithEvents GlassButton2 As GlassButton
    Friend WithEvents btnSearch As GlassButton
    Friend WithEvents GlassButton5 As GlassButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GlassButton8 As GlassButton
    Friend WithEvents GlassButton6 As GlassButton
    Friend WithEvents GlassButton10 As GlassButton
    Friend WithEvents txtUserNote As System.Windows.Forms.TextBox

    'Declare API function
    Private Declare Function CreateDC Lib "gdi32" Alias "CreateDCA" (ByVal lpDriverName As String, ByVal lpDeviceName As String, ByVal lpOutput As String, ByVal lpInitData As String) As Integer
    ''' <summary>
    ''' A Declare without Ansi or Unicode marshals strings as ANSI, which matches the CreateDCA
    ''' alias above. A compatible DC is a memory surface that starts with a 1x1 monochrome bitmap
    ''' selected. A bitmap from CreateCompatibleBitmap has to be selected into it before anything
    ''' drawn there has useful size or colour.
    ''' </summary>
    Private Declare Function CreateCompatibleDC Lib "GDI32" (ByVal hDC As Integer) As Integer
    ''' <summary>
    ''' Create the bitmap against the screen DC rather than the memory DC. A bitmap made compatible
    ''' with a fresh memory DC comes out monochrome, because that is the only bitmap format such a
    ''' DC holds.
    ''' </summary>
    Private Declare Function CreateCompatibleBitmap Lib "GDI32" (ByVal hDC As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer) As Integer
    ''' <summary>
    ''' With nIndex set to HORZRES (8) or VERTRES (10), this returns the pixel width or height of
    ''' the device. For a 1920x1080 display it returns 1920 and 1080, which gives the size of a
    ''' full-screen copy.
    ''' </summary>
    Private Declare Function GetDeviceCaps Lib "gdi32" (ByVal hdc As Integer, ByVal nIndex As Integer) As Integer
    ''' <summary>
    ''' Returns the object that was selected in the DC before the call. Putting that object back
    ''' before DeleteDC releases the new bitmap so it can be freed, because a bitmap still selected
    ''' into a DC cannot be deleted.
    ''' </summary>
    Private Declare Function SelectObject Lib "GDI32" (ByVal hDC As Integer, ByVal hObject As Integer) As Integer
    ''' <summary>
    ''' Win32 BitBlt takes the destination DC and its x, y, width and height first, then the source
    ''' DC and its x and y, then the raster operation. Arguments are matched by position, so callers
    ''' follow that order whatever the parameter names here say.
    ''' </summary>
    Private Declare Function BitBlt Lib "GDI32" (ByVal srchDC As Integer, ByVal srcX As Integer, ByVal srcY As Integer, ByVal srcW As Integer, ByVal srcH As Integer, ByVal desthDC As Integer, ByVal destX As Integer, ByVal destY As Integer, ByVal op As Integer) As Integer
    ''' <summary>
    ''' GDI handles are not tracked by the garbage collector. Every DC from CreateDC or
    ''' CreateCompatibleDC has to be released with DeleteDC, and every bitmap with DeleteObject, or
    ''' repeated copies use up the process's GDI handle quota.
    ''' </summary>
    Private Declare Function DeleteDC Lib "GDI32" (ByVal hDC As Integer) As Integer
    Private Declare Function DeleteObject Lib "GDI32" (ByVal hObj As Integer) As Integer
    ''' <summary>
    ''' Passing -1 for both sizes asks Windows to trim the working set of the process whose handle
    ''' is given, moving its pages out of physical memory. No managed memory is freed, and the pages
    ''' come back as soon as they are touched.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Int32, ByVal maximumWorkingSetSize As Int32) As Int32
    ''' <summary>
    ''' Raster operation that copies the source pixels straight onto the destination, with no
    ''' blending against what is already there.
    ''' </summary>
    Const SRCCOPY = &HCC0020 'screen copy

    Private FW As Integer
    Private FH As Integer



    ''' <summary>
    ''' Declared WithEvents so that a Handles clause can receive PrintPage. The framework raises
    ''' PrintPage once per page and keeps going while the handler sets e.HasMorePages to True. Any
    ''' counters the handler uses have to be reset before each Print or preview run.
    ''' </summary>
    Private WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' String fields start as Nothing rather than an empty string. VB's = operator treats Nothing
    ''' and "" as equal, and Len(Nothing) is 0, but calling a member such as .Length or .Trim on
    ''' Nothing throws NullReferenceException.
    ''' </summary>
    Private paramLanguage As String
    Private PrincipleLanguage As String
    Private oledbstr As String

    ''' <summary>
    ''' Boolean fields start as False and Integer fields such as Num start as 0, until code assigns
    ''' them.
    ''' </summary>
    Private check_exit As Boolean

    Private Num As Integer
    Private FileName As String
    Private tempS As String


    Private wizardTag As String

    ''' <summary>
    ''' These constants repeat the three GUIDs given in the ComClass attribute on the class. That
    ''' attribute gives the class, its generated interface and its events interface fixed COM
    ''' identities. Keep the constants equal to the attribute values, because a new GUID leaves
    ''' previously registered COM clients unable to find the class.
    ''' </summary>
    Public Const ClassId As String = "ed869c00-5e06-493c-9bc8-93d77c28195b"
    Public Const InterfaceId As String = "eaf8557c-94a2-4732-8b0b-de87afbdeb1e"
    Public Const EventsId As String = "3089529a-6501-428e-bd94-9be14faf7521"

    ''' <summary>
    ''' All seven strings start as Nothing and are independent of each other, so setting
    ''' WizOverallIP never fills the per-panel values, and setting those never fills WizOverallIP.
    ''' </summary>
    Private WizOverallIP As String
    Private WizIPa2a As String
    Private WizIPc12a As String
    Private WizIPc22a As String
    Private WizIPc12c2 As String
    Private WizIPs2c1 As String
    Private WizIPs2c2 As String

End Class
