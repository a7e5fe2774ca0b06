<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HokenSum
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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
    ''' The partly qualified DataVisualization.Charting.Chart, and the bare
    ''' DataGridViewTextBoxColumn, CheckBox, ComboBox and Label types below, resolve only through a
    ''' project-level import of System.Windows.Forms and a reference to the
    ''' System.Windows.Forms.DataVisualization assembly.
    ''' </summary>
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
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
    Friend WithEvents Chart2 As DataVisualization.Charting.Chart
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label5 As Label

    ''' <summary>
    ''' Dim at class level makes these fields Private, so only code in this class, across all its
    ''' partial files, can reach them. The array is Nothing until ReDim.
    ''' </summary>
    Dim ckMonth() As Boolean
    ''' <summary>
    ''' Boolean elements of a freshly ReDimmed array start as False, so every entry reads as
    ''' unchecked until set.
    ''' </summary>
    Dim ckGaku() As Boolean
    ''' <summary>
    ''' In Visual Basic the As clause covers every name in the list, so D1, YY, M1 and M2 are all
    ''' Object. They start as Nothing, and any arithmetic or comparison on them is late-bound, which
    ''' compiles only with Option Strict Off.
    ''' </summary>
    Dim D1, YY, M1, M2 As Object
    ''' <summary>
    ''' Short holds -32768 to 32767. With integer overflow checking on, which is the Visual Basic
    ''' default, a result outside that range raises OverflowException instead of wrapping.
    ''' </summary>
    Dim D2 As Short
    ''' <summary>
    ''' Rec1 and Rec2 are both Object for the same reason. A value stored here is boxed, and its
    ''' runtime type decides how later operators behave.
    ''' </summary>
    Dim Rec1, Rec2 As Object
    ''' <summary>
    ''' Both rec and ct are Short, so the same range limit applies to any count or index kept here.
    ''' </summary>
    Dim rec, ct As Short
    ''' <summary>
    ''' This array stays Nothing until ReDim gives it bounds, and indexing it earlier throws
    ''' NullReferenceException. ReDim may not change its rank of three, and ReDim Preserve may
    ''' resize only the last dimension.
    ''' </summary>
    Dim ss(,,) As Short
    Dim TitleTemp As String
    ''' <summary>
    ''' The same rule as ss applies: rank three, and Nothing until ReDim.
    ''' </summary>
    Dim FindData(,,) As Short
    ''' <summary>
    ''' MS is two-dimensional, so ReDim Preserve can change only its second bound.
    ''' </summary>
    Dim MS(,) As Short
    ''' <summary>
    ''' The same holds for YS: rank two, and only the second bound can change under ReDim Preserve.
    ''' </summary>
    Dim YS(,) As Short
    ''' <summary>
    ''' This starts as False until code in this class sets it.
    ''' </summary>
    Dim SumFlag As Boolean
    ''' <summary>
    ''' All four names are Short, not only SumType, and all start at 0.
    ''' </summary>
    Dim sei, IllCODE, GA, SumType As Short
    ''' <summary>
    ''' This is Nothing until ReDim or assignment, so read it only after it has been filled.
    ''' </summary>
    Dim MonthMei() As String
    ''' <summary>
    ''' This starts as False until code in this class sets it.
    ''' </summary>
    Dim LoadOK As Boolean

End Class
