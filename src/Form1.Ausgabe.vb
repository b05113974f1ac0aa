' Formats the cooling-load results and exports them, either into a copy of an Excel template or as
' a plain-text report opened in Notepad. S1, S2 and S3 are the three loss components computed
' elsewhere. Ausgabe derives the surcharge ML and turns ZS into the grand total, and both exports
' read those fields, so Ausgabe has to run first. The Excel export passes the chosen file path
' from the button handler to ExcelDaten through Path1. clsKälteDaten loads a line-based data file
' into 15-line records and copies the values of the record the user picks into the form.
Imports Microsoft.Office.Core
Imports System.IO
Imports System.Reflection.Assembly

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Labels go into Ausgabe4 and values into Ausgabe44, and the lines of the two boxes pair up by
    ''' position. Ausgabe44 starts with two empty lines because Ausgabe4 has a blank line and then a
    ''' heading, so S1 lands beside "Transmission".
    ''' </summary>
    Sub Ausgabe()
        ' Converting the text to Integer throws on non-numeric input and rounds fractional hours.
        Dim Laufzeit As Integer = Stunden.Text
        Ausgabe4.Text = vbNewLine & "Kälteverluste durch"
        Ausgabe4.Text &= vbNewLine & "    - Transmission     :"
        Ausgabe4.Text &= vbNewLine & "    - Einbringgüter    :"
        Ausgabe4.Text &= vbNewLine & "    - Sonstiges        :"
        Ausgabe4.Text &= vbNewLine & "       Zwischen-Summe  :"
        Ausgabe4.Text &= vbNewLine & "     Motorenzuschlag   :"
        Ausgabe4.Text &= vbNewLine & "Kälteleistung gesamt   :"
        Ausgabe44.Text = vbNewLine
        Ausgabe44.Text &= vbNewLine & S1 & " Watt"
        Ausgabe44.Text &= vbNewLine & S2 & " Watt"
        Ausgabe44.Text &= vbNewLine & S3 & " Watt"
        ' At this point ZS holds only the subtotal. It is overwritten with the grand total further
        ' down.
        ZS = S1 + S2 + S3
        Ausgabe44.Text &= vbNewLine & ZS & " Watt"
        ' Motor surcharge for short daily run time: ZS × (24 / Laufzeit − 1). For example, 3000 W
        ' at Laufzeit = 16 h gives 3000 × 0.5 = 1500 W, and 24 h gives 0. The Double result is
        ' rounded into the Integer. With Laufzeit = 0 the quotient is infinite and the assignment
        ' throws.
        ML = ZS * ((24 / Laufzeit) - 1)
        Ausgabe44.Text &= vbNewLine & ML & " Watt"
        ZS = ZS + ML
        Ausgabe44.Text &= vbNewLine & ZS & " Watt"

    End Sub


    ''' <summary>
    ''' Compares DateString (MM-dd-yyyy text) with a fixed string as text. On a greater result it
    ''' shows a message, and End then terminates the whole application.
    ''' </summary>
    Sub Test()
        Dim Datum = DateString
        If Datum > "12-31-2004" Then
            MessageBox.Show("Bitte neue Version unter e-Mail: info@coldroom-vendor.example anfordern.", "INFO")
            End
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        SaveFileDialog1.InitialDirectory = "C:\Dokumente und Einstellungen\All Users\Desktop\"
        SaveFileDialog1.FileName = "Kühlbox-" & Today & ".xls"
        SaveFileDialog1.Filter = _
        "All Files (*.*)|*.*|Excel Files(*.xl*)|*.xl*|" & _
        "Excel Worksheets (*.xls)|*.xls|" & _
        "Excel Charts (*.xlc)|*.xlc|Text Files (*.txt)|*.txt"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Path1 = SaveFileDialog1.FileName
            Dim Verz = Environment.CurrentDirectory

            ' Overwrite is True, so an existing file at the chosen path is replaced by the
            ' template. The template is looked up in the current directory, which is not
            ' necessarily the executable's folder.
            File.Copy(Verz & "\" & "Muster01.klb", Path1, True)

            ' ExcelDaten opens Path1, so the copy must finish before this call.
            ExcelDaten()
        End If
    End Sub

    Sub ExcelDaten()
        ' Declared outside the Try so the Catch block can still close and quit whatever was
        ' created.
        Dim myExcel As Excel.ApplicationClass = Nothing
        Dim myWorkBook As Excel.Workbook = Nothing
        Try

            myExcel = New Excel.ApplicationClass
            myExcel.Visible = False

            Dim myWorkSheet As Excel.Worksheet
            Dim myStartCell As Excel.Range

            myWorkBook = myExcel.Workbooks.Open(Path1)
            myWorkSheet = myWorkBook.Worksheets.Item(1)

            ' Offset is zero-based from A1, so Offset(10, 2) addresses C11 and Offset(39, 3)
            ' addresses D40.
            myStartCell = myWorkSheet.Range("A1")

            myStartCell.Offset(10, 2).Value = Länge.Text
            myStartCell.Offset(11, 2).Value = Breite.Text
            myStartCell.Offset(12, 2).Value = Höhe.Text
            ' Most inputs are written as text. The floor area is written as a Double product, so
            ' CDbl throws into the Catch if either dimension is not numeric.
            myStartCell.Offset(14, 2).Value = CDbl(Breite.Text) * CDbl(Länge.Text)
            myStartCell.Offset(16, 2).Value = WandDecke.Text
            myStartCell.Offset(17, 2).Value = MatDecke.Text

            myStartCell.Offset(10, 6).Value = ComboBox15.Text
            myStartCell.Offset(12, 6).Value = Lagertemperatur.Text
            myStartCell.Offset(14, 6).Value = TempDecke.Text
            myStartCell.Offset(16, 6).Value = Einbringtemperatur.Text
            myStartCell.Offset(18, 6).Value = EingabeMasse.Text

            myStartCell.Offset(23, 2).Value = Personenanzahl.Text
            myStartCell.Offset(25, 2).Value = Beleuchtung.Text
            myStartCell.Offset(27, 2).Value = Abtauheizung.Text
            myStartCell.Offset(29, 2).Value = Türöffnungen.Text
            myStartCell.Offset(31, 2).Value = SonstigeLasten.Text
            myStartCell.Offset(34, 2).Value = Stunden.Text

            myStartCell.Offset(39, 3).Value = S1
            myStartCell.Offset(41, 3).Value = S2
            myStartCell.Offset(43, 3).Value = S3
            ' The subtotal is recomputed here because after Ausgabe, ZS already includes ML.
            myStartCell.Offset(45, 3).Value = S1 + S2 + S3
            myStartCell.Offset(47, 3).Value = ML
            myStartCell.Offset(49, 3).Value = ZS

            ' Save writes back into the copied file at Path1. Close and Quit then release the
            ' hidden Excel instance.
            myWorkBook.Save()
            myWorkBook.Close()
            myExcel.Quit()

            myStartCell = Nothing
            myWorkSheet = Nothing
            myWorkBook = Nothing
            myExcel = Nothing

        Catch ex As Exception
            ' A failed export closes the workbook unsaved and quits Excel, so no hidden Excel keeps
            ' the file open.
            If Not myWorkBook Is Nothing Then myWorkBook.Close(False)
            If Not myExcel Is Nothing Then myExcel.Quit()
            MessageBox.Show("Daten wurden nicht gespeichert !!!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim gesamt As Integer
        ' The report is written to the current directory, and the StreamWriter overwrites the file
        ' on each run.
        Dim Verz = Environment.CurrentDirectory
        ' Scaling by 10 and dividing again keeps one decimal of the area, e.g. 2.5 × 3.4 = 8.5 →
        ' 85 → 8.5 m². Computed before the file is opened, so bad input leaves no open file.
        gesamt = Breite.Text * Länge.Text * 10

        Dim fs As New StreamWriter(Verz & "\" & "Kühlzelle.txt")
        fs.Write("________________________________________________________________________________" & System.Environment.NewLine & _
        System.Environment.NewLine)
        fs.Write("Kühlzellenberechnung Version 1.1" & Chr(9) & " Copyright (C) 2004 By: Peter Beispiel" & System.Environment.NewLine)
        fs.Write("Datum: " & Today & System.Environment.NewLine)
        fs.Write("________________________________________________________________________________" & System.Environment.NewLine & System.Environment.NewLine)
        fs.Write("Eingabedaten : " & System.Environment.NewLine)
        fs.Write("¯¯¯¯¯¯¯¯¯¯¯¯¯¯" & System.Environment.NewLine)
        fs.Write("Länge der Kühlzelle   : " & (Länge.Text) & " m" & System.Environment.NewLine)
        fs.Write("Breite der Kühlzelle  : " & (Breite.Text) & " m" & System.Environment.NewLine)
        fs.Write("Höhe der Kühlzelle    : " & (Höhe.Text) & " m" & System.Environment.NewLine)
        fs.Write("Fläche der Kühlzelle  : " & (gesamt / 10) & " m²" & System.Environment.NewLine)
        fs.Write("Wandstärke            : " & (WandDecke.Text) & " mm" & System.Environment.NewLine)
        fs.Write("Material              : " & (MatDecke.Text) & System.Environment.NewLine)
        fs.Write("Gefriergut            : " & (ComboBox15.Text) & System.Environment.NewLine)
        fs.Write("Lagertemperatur       : " & (Lagertemperatur.Text) & " °C" & System.Environment.NewLine)
        fs.Write("Außentemperatur       : " & (TempDecke.Text) & " °C" & System.Environment.NewLine)
        fs.Write("Einbringtemperatur    : " & (Einbringtemperatur.Text) & " °C" & System.Environment.NewLine)
        fs.Write("Einbringmasse         : " & (EingabeMasse.Text) & " kg" & System.Environment.NewLine)
        fs.Write("Personenanzahl        : " & (Personenanzahl.Text) & " Stück" & System.Environment.NewLine)
        fs.Write("Beleuchtung           : " & (Beleuchtung.Text) & " Watt pro m²" & System.Environment.NewLine)
        fs.Write("Abtauheizung          : " & (Abtauheizung.Text) & " % (von der Kälteleistung)" & System.Environment.NewLine)
        fs.Write("Türöffnungen pro Tag  : " & (Türöffnungen.Text) & " Stück" & System.Environment.NewLine)
        fs.Write("Sonstige Leistungen   : " & (SonstigeLasten.Text) & " Watt pro Stunde" & System.Environment.NewLine)
        fs.Write("Gerätelaufzeit pro Tag: " & (Stunden.Text) & " Stunden" & System.Environment.NewLine & System.Environment.NewLine)

        fs.Write("Zusammenstellung : " & System.Environment.NewLine)
        fs.Write("¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯" & System.Environment.NewLine)
        fs.Write("Transmissionsverluste                       :  " & S1 & " Watt" & System.Environment.NewLine)
        fs.Write("Verluste durch Einbringgut                  :  " & S2 & " Watt" & System.Environment.NewLine)
        fs.Write("Sonstige Verluste                           :  " & S3 & " Watt" & System.Environment.NewLine)
        fs.Write("Zwischen - Summe                            : " & S1 + S2 + S3 & " Watt" & System.Environment.NewLine)
        fs.Write("Motorenzuschlag durch geringe Betriebszeit :  " & ML & " Watt" & System.Environment.NewLine)
        fs.Write("Abzuführende Leistung                        : " & ZS & " Watt" & System.Environment.NewLine)
        fs.Write("________________________________________________________________________________" & System.Environment.NewLine & System.Environment.NewLine)

        fs.Write("Unverbindliche Berechnung, bitte überprüfen Sie alle Daten und Angaben auf" & System.Environment.NewLine)
        fs.Write("ihre Richtigkeit")

        fs.Close()
        fs = Nothing

        ' Notepad is started only after Close, so it sees the complete file.
        System.Diagnostics.Process.Start("notepad.exe", Verz & "\" & "Kühlzelle.txt")


    End Sub

    Private Sub BrideBex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrideBex.Click
        ' Opens a fixed web address with the system's default handler.
        System.Diagnostics.Process.Start("http://www.controls-vendor.example")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        System.Diagnostics.Process.Start("http://www.partner-site.example")
    End Sub

End Class

''' <summary>
''' Holds the product data file as numbered lines, where each product is a 15-line record.
''' </summary>
Public Class clsKälteDaten
    Public InfoPath As String
    ''' <summary>
    ''' Keys are Double line indices 0, 1, 2…, so field f of record r sits at key 15·r + f. For
    ''' example, record 2 field 3 is at key 33.
    ''' </summary>
    Public Inhalt As New SortedList
    ''' <summary>
    ''' Sets InfoPath, which DateiLesen needs, so it must be called first. If the file is missing it
    ''' shows a message and returns Nothing instead of the text.
    ''' </summary>
    Public Function PrüfungDatei()
        InfoPath = Environment.CurrentDirectory

        If File.Exists(InfoPath & "\" & "KälteDaten.txt") = True Then
            Return "Datei vorhanden"
        Else
            MessageBox.Show("Datei nicht vorhanden", "Fehler")
            Exit Function
        End If
    End Function

    Public Function DateiLesen()
        Dim i As Double
        Dim zeile As String

        Dim myStreamReader As New StreamReader(InfoPath & "\" & "KälteDaten.txt")
        ' Clearing first lets the file be read again. Otherwise Add would throw on the keys that
        ' already exist.
        Inhalt.Clear()

        ' Reads until Peek reports end of stream, and each line becomes one entry whatever its
        ' content.
        While myStreamReader.Peek <> -1
            zeile = myStreamReader.ReadLine
            Inhalt.Add(i, zeile)
            i += 1
        End While

        myStreamReader.Close()

    End Function

    ''' <summary>
    ''' Refills ComboBox15 with the names (field 0) of the records whose group field (field 1)
    ''' equals the first character of ComboBox14. The list is cleared first so entries from a
    ''' previously chosen group do not remain.
    ''' </summary>
    Public Function ComboDaten() As String
        Dim i As Double
        Dim gruppe As String
        gruppe = Mid(Form1.Übergabe.ComboBox14.Text, 1, 1)

        Form1.Übergabe.ComboBox15.Items.Clear()

        ' The loop visits the start key of each record: 0, 15, 30, … up to Inhalt.Count.
        For i = 0 To Inhalt.Count Step 15
            If gruppe = Inhalt(i + 1) Then
                Form1.Übergabe.ComboBox15.Items.Add(Inhalt(i))
            End If
        Next i


    End Function


    ''' <summary>
    ''' Copies the fields of the record whose name equals the selected ComboBox15 text into the
    ''' form. If several records share that name, the last match wins because the loop does not stop
    ''' early.
    ''' </summary>
    Public Sub Wertübergabe()
        Dim i As Double
        Dim gut As String
        gut = Form1.Übergabe.ComboBox15.Text

        For i = 0 To Inhalt.Count Step 15

            If gut = Inhalt(i) Then
                ' Record layout used here: 2 is the upper temperature and 3 the storage
                ' temperature. 4 and 5 are the humidity pair, 6 and 7 the storage-time range, and
                ' 8 the freezing point. 9 to 11 fill WKvG, WKnG and WKG.
                Form1.Übergabe.Lagertemperatur.Text = Inhalt(i + 3)
                Form1.Übergabe.temp.Text = "bis " & Inhalt(i + 2) & " °C"
                Form1.Übergabe.Lagerfeuchte.Text = Inhalt(i + 4)
                Form1.Übergabe.FeuchteBis.Text = "bis " & Inhalt(i + 5) & " %"
                Form1.Übergabe.Gefrierpunkt.Text = Inhalt(i + 8)
                Form1.Übergabe.WKvG.Text = Inhalt(i + 9)
                Form1.Übergabe.WKnG.Text = Inhalt(i + 10)
                Form1.Übergabe.WKG.Text = Inhalt(i + 11)
                Form1.Übergabe.Lagerzeit.Text = Inhalt(i + 6) & " bis " & Inhalt(i + 7)
            End If

        Next i
    End Sub

End Class
