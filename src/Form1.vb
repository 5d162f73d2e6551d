' Declares the designer half of the main window. Its Dispose override releases the form's
' component container. It holds WithEvents references to the print dialogs and document, the menu,
' the toolbar, text boxes, labels and a line shape, and it imports the GDI BitBlt function. The
' constructor calls InitializeComponent, so the control fields are filled there, and handlers
' bound through Handles clauses attach as each field is assigned. Two Decimal fields and a Bitmap
' field hold form-level state.
Imports System.Media

Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form's Dispose runs even when disposing the component
        ' container throws, so the window handle is still released.
        Try
            ' The container is released only on an explicit Dispose call, when disposing is True.
            ' During finalization other managed objects may already be collected, so only the base
            ' cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods that name these fields in Handles clauses attach to the
    ''' controls. Assigning a different object to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TBoxName As System.Windows.Forms.TextBox
    Friend WithEvents Menu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_sonota1type As System.Windows.Forms.Label
    Friend WithEvents Lbl_sonota1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents 新規作成ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents 再計算ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 開くToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents 名前を付けて保存ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents 印刷プレビューToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 検索ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents バージョン情報ToolStripBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了ToolStripBtn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The ShapeContainer hosts LineShape2, because a PowerPacks shape is drawn only inside such a
    ''' container.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LED消費電力設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator


    ''' <summary>
    ''' GDI BitBlt copies a block of nWidth by nHeight pixels from the source device context at
    ''' (nXSrc, nYSrc) to the destination at (nXDest, nYDest). The raster-operation code dwRop
    ''' decides how source and destination pixels combine.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Long


    ''' <summary>
    ''' A Dim at class level makes these fields Private. As Decimal they start at 0 and keep exact
    ''' base-10 values, so adding amounts such as 0.1 and 0.2 gives exactly 0.3.
    ''' </summary>
    Dim yen1 As Decimal
    Dim yen2 As Decimal

    ''' <summary>
    ''' The Bitmap is held at form level, so it outlives the method that fills it. It is Nothing
    ''' until something assigns it.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so any constructor code that
    ''' touches the controls must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
