<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HokenSum
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid columns declared for the form designer. WithEvents lets other parts of this partial
    ''' class attach handlers through Handles clauses, and assigning a new object to one of these
    ''' fields moves those handlers to it. The designer regenerates these declarations, so hand
    ''' edits here can be lost.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The partial name DataVisualization.Charting.Chart resolves against the imported
    ''' System.Windows.Forms namespace, so the project must reference the Windows Forms charting
    ''' assembly.
    ''' </summary>
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    ''' <summary>
    ''' These columns use the short type name. That works only because System.Windows.Forms is
    ''' imported; otherwise they behave like the fully qualified columns above.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents Column49 As DataGridViewTextBoxColumn
    Friend WithEvents Column50 As DataGridViewTextBoxColumn
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents CheckBox19 As CheckBox
    ''' <summary>
    ''' Declared the same way as Chart1, so it has the same namespace and assembly requirements.
    ''' </summary>
    Friend WithEvents Chart2 As DataVisualization.Charting.Chart
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label5 As Label

    ''' <summary>
    ''' A class-level Dim is Private. Arrays declared without bounds stay Nothing until a ReDim
    ''' sizes them, so indexing them earlier throws NullReferenceException.
    ''' </summary>
    Dim ckMonth() As Boolean
    Dim ckGaku() As Boolean
    ''' <summary>
    ''' In VB.NET the As clause covers every name in the list, so D1, YY, M1 and M2 are all Object.
    ''' They are late-bound, which needs Option Strict Off, and type mismatches show up only at run
    ''' time.
    ''' </summary>
    Dim D1, YY, M1, M2 As Object
    ''' <summary>
    ''' Short holds -32768 to 32767. With the default overflow checking, storing 32767 + 1 throws
    ''' OverflowException instead of wrapping to -32768.
    ''' </summary>
    Dim D2 As Short
    ''' <summary>
    ''' Both Rec1 and Rec2 are Object and late-bound, for the same reason as D1.
    ''' </summary>
    Dim Rec1, Rec2 As Object
    Dim rec, ct As Short
    ''' <summary>
    ''' A three-dimensional Short array that is Nothing until ReDim sets all three bounds. ReDim
    ''' Preserve can afterwards resize only the last dimension.
    ''' </summary>
    Dim ss(,,) As Short
    Dim TitleTemp As String
    Dim FindData(,,) As Short
    ''' <summary>
    ''' Two-dimensional Short arrays that follow the same ReDim rules: Nothing until sized, and
    ''' Preserve resizes only the last dimension.
    ''' </summary>
    Dim MS(,) As Short
    Dim YS(,) As Short
    ''' <summary>
    ''' Boolean fields start as False until code assigns them.
    ''' </summary>
    Dim SumFlag As Boolean
    ''' <summary>
    ''' All four names are Short, because the As clause applies to the whole list.
    ''' </summary>
    Dim sei, IllCODE, GA, SumType As Short
    ''' <summary>
    ''' After a ReDim the elements of this string array are Nothing until each one is assigned.
    ''' </summary>
    Dim MonthMei() As String
    Dim LoadOK As Boolean

End Class
