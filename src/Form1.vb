' Declares the controls and per-form state of a Windows Forms window built from text boxes such as
' Höhe, Breite and Länge, Temp boxes, Wand, Mat and RWert combo boxes, Alle buttons and Ausgabe
' labels. Every control is a Friend WithEvents field, so Handles clauses elsewhere in the partial
' class attach to it as soon as the field is assigned. The constructor runs InitializeComponent,
' and until it returns every control field is Nothing, so no control may be touched before that
' call. Dispose releases the components container first and then lets the base form tear down its
' window and child controls.
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.IO.Directory
Imports System.String

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox only holds text, so any numeric use of Höhe, Breite or Länge has to parse the Text
    ''' property, and an empty box yields an empty string rather than zero.
    ''' </summary>
    Friend WithEvents Höhe As System.Windows.Forms.TextBox
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Länge As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RWertLinks As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WandLinks As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TempLinks As System.Windows.Forms.TextBox
    Friend WithEvents TempDecke As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents RWertUnten As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' A WithEvents field lets a Handles clause on Click run with no AddHandler call, and assigning
    ''' a new button to the field moves that handler to the new button.
    ''' </summary>
    Friend WithEvents AlleTemp As System.Windows.Forms.Button
    Friend WithEvents WandUnten As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TempUnten As System.Windows.Forms.TextBox
    Friend WithEvents MatLinks As System.Windows.Forms.ComboBox
    Friend WithEvents AlleMat As System.Windows.Forms.Button
    Friend WithEvents AlleWand As System.Windows.Forms.Button
    Friend WithEvents AlleRWert As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents WandDecke As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RWertDecke As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MatDecke As System.Windows.Forms.ComboBox
    Friend WithEvents TempBreite As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents WandBreite As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RWertBreite As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MatBreite As System.Windows.Forms.ComboBox
    Friend WithEvents TempHinten As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents WandHinten As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents RWertHinten As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MatHinten As System.Windows.Forms.ComboBox
    Friend WithEvents TempVorder As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents WandVorder As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RWertVorder As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents MatVorder As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName is only meaningful when that result is OK;
    ''' after Cancel it keeps its earlier value.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Ausgabe44 As System.Windows.Forms.Label
    Friend WithEvents Ausgabe4 As System.Windows.Forms.Label
    Friend WithEvents Ausgabe11 As System.Windows.Forms.Label
    Friend WithEvents Beleuchtung As System.Windows.Forms.TextBox
    Friend WithEvents Abtauheizung As System.Windows.Forms.TextBox
    Friend WithEvents Türöffnungen As System.Windows.Forms.TextBox
    Friend WithEvents SonstigeLasten As System.Windows.Forms.TextBox
    Friend WithEvents Personenanzahl As System.Windows.Forms.TextBox
    Friend WithEvents Ausgabe33 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' When the user moves the bar, Value stays between Minimum and Maximum minus LargeChange plus
    ''' one, so with Maximum 100 and LargeChange 10 dragging stops at 91.
    ''' </summary>
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Stunden As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' Leistungszuschlag is a Label, not a TextBox, so it only displays a value and takes no typed
    ''' input.
    ''' </summary>
    Friend WithEvents Leistungszuschlag As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Ausgabe3 As System.Windows.Forms.Label
    Friend WithEvents Ausgabe22 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents EingabeMasse As System.Windows.Forms.TextBox

#Region "Variable"

    ''' <summary>
    ''' The Shared field is one slot for the whole class rather than one per form, so whichever
    ''' Form1 is stored last is what every reader sees. It stays Nothing until something assigns it.
    ''' </summary>
    Public Shared Übergabe As Form1
    ''' <summary>
    ''' The initializer runs once per form after the base constructor and before the constructor
    ''' body, so this object already exists when InitializeComponent runs.
    ''' </summary>
    Public clsKälteDaten As New clsKälteDaten
    Public S1 As Integer
    Public S2 As Integer
    Public S3 As Integer
    Public ZS As Integer
    Public ML As Integer   'Markierung für den Text-Namen
    ''' <summary>
    ''' Path1 starts as Nothing, not an empty string. Calling an instance method on it before
    ''' assignment throws NullReferenceException, while VB's = comparison treats Nothing as equal to
    ''' "".
    ''' </summary>
    Public Path1 As String

#End Region

    ''' <summary>
    ''' The container collects designer components that have no parent control, so disposing it
    ''' releases them together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Dispose is reached with disposing True from an explicit Dispose or Close, and with False
    ''' from the finalizer. Managed objects may only be touched in the first case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check covers a form whose container was never created, where calling Dispose
        ' on it would throw.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the Form can release its window handle and child
        ' controls, even when the container was skipped.
        MyBase.Dispose(disposing)
    End Sub
End Class
