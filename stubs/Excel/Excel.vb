' Stand-in for Microsoft Office Excel's interop library, so that the program runs on Linux without
' Excel. It has only the members the program calls. Cells are kept in memory; formatting (bold,
' column widths) is accepted and not kept. A new workbook has the sheets of a Dutch Excel: Blad1,
' Blad2 and Blad3. Sheet names are compared without regard to case.
'
' Workbook file (what SaveAs writes and Workbooks.Add(template) reads), plain UTF-8 text:
'   line 1:               #Excel stand-in workbook
'   a line per sheet:     sheet <TAB> name
'   a line per non-empty cell of the sheet above, by row and then column:
'                         row <TAB> column <TAB> value
' Rows and columns count from 1. In a value a backslash is written \\, a tab \t, a carriage return
' \r and a line feed \n.

Public Enum XlSaveAsAccessMode
    xlNoChange = 1
    xlShared = 2
    xlExclusive = 3
End Enum

Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>Workbooks live in this process only, so quitting has nothing to end.</summary>
    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    ''' <summary>
    ''' Without a template (Nothing or Type.Missing) the workbook gets Blad1 to Blad3; with a
    ''' template path it starts as a copy of that workbook file, which itself is not changed.
    ''' </summary>
    Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
        Dim book As New Workbook
        If TypeOf Template Is String Then
            book.Load(CStr(Template))
        Else
            For Each name As String In {"Blad1", "Blad2", "Blad3"}
                book.SheetList.Add(New Worksheet(book, name))
            Next
        End If
        Return book
    End Function
End Class

Public Class Workbook
    Friend Const Marker As String = "#Excel stand-in workbook"
    Friend ReadOnly SheetList As New List(Of Worksheet)

    Public ReadOnly Property Sheets(ByVal Index As Object) As Worksheet
        Get
            For Each sheet As Worksheet In SheetList
                If String.Equals(sheet.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return sheet
            Next
            Throw New ArgumentException("The workbook has no sheet named " & CStr(Index) & ".")
        End Get
    End Property

    Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
        Get
            Return Sheets(Index)
        End Get
    End Property

    Friend Sub Load(ByVal path As String)
        Dim lines() As String = File.ReadAllLines(path, Encoding.UTF8)
        If lines.Length = 0 OrElse lines(0) <> Marker Then
            Throw New IOException(path & " is not a workbook of the Excel stand-in.")
        End If
        Dim sheet As Worksheet = Nothing
        For i As Integer = 1 To lines.Length - 1
            Dim parts() As String = lines(i).Split(ControlChars.Tab)
            If parts(0) = "sheet" Then
                sheet = New Worksheet(Me, parts(1))
                SheetList.Add(sheet)
            ElseIf parts.Length = 3 Then
                sheet.Cells(CInt(parts(0)), CInt(parts(1))) = Unescape(parts(2))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the workbook file; the other arguments (format, access mode and so on) are taken
    ''' and have no effect.
    ''' </summary>
    Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing,
                      Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                      Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing,
                      Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                      Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                      Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                      Optional ByVal Local As Object = Nothing)
        Dim text As New StringBuilder(Marker & vbLf)
        For Each sheet As Worksheet In SheetList
            text.Append("sheet" & vbTab & sheet.Name & vbLf)
            For Each cell As KeyValuePair(Of Tuple(Of Integer, Integer), Object) In sheet.Values
                text.Append(cell.Key.Item1 & vbTab & cell.Key.Item2 & vbTab & Escape(CStr(cell.Value)) & vbLf)
            Next
        Next
        File.WriteAllText(CStr(Filename), text.ToString)
    End Sub

    Public Sub Close()
    End Sub

    Private Shared Function Escape(ByVal value As String) As String
        Return value.Replace("\", "\\").Replace(vbTab, "\t").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Private Shared Function Unescape(ByVal value As String) As String
        Dim text As New StringBuilder
        Dim i As Integer = 0
        While i < value.Length
            If value(i) = "\"c AndAlso i + 1 < value.Length Then
                i += 1
                Select Case value(i)
                    Case "t"c : text.Append(vbTab)
                    Case "r"c : text.Append(vbCr)
                    Case "n"c : text.Append(vbLf)
                    Case Else : text.Append(value(i))
                End Select
            Else
                text.Append(value(i))
            End If
            i += 1
        End While
        Return text.ToString
    End Function
End Class

Public Class Worksheet
    Public ReadOnly Property Parent As Workbook
    Public ReadOnly Property Name As String
    ''' <summary>The non-empty cells, keyed by (row, column), in row and then column order.</summary>
    Friend ReadOnly Values As New SortedDictionary(Of Tuple(Of Integer, Integer), Object)

    Friend Sub New(ByVal book As Workbook, ByVal sheetName As String)
        Parent = book
        Name = sheetName
    End Sub

    ''' <summary>An address such as "B3" or "A1:H1"; Cell2 may be a second address or Type.Missing.</summary>
    Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
        Get
            Dim address As String = CStr(Cell1)
            If TypeOf Cell2 Is String Then address &= ":" & CStr(Cell2)
            Dim corners() As String = address.Replace("$", "").Split(":"c)
            Dim first As Range = CellAt(corners(0))
            Dim last As Range = CellAt(corners(corners.Length - 1))
            Return New Range(Me, first.Row, first.Column, last.Row, last.Column)
        End Get
    End Property

    Private Function CellAt(ByVal address As String) As Range
        Dim column As Integer = 0
        Dim i As Integer = 0
        While Char.IsLetter(address(i))
            column = column * 26 + (Asc(Char.ToUpper(address(i))) - Asc("A"c) + 1)
            i += 1
        End While
        Dim row As Integer = CInt(address.Substring(i))
        Return New Range(Me, row, column, row, column)
    End Function

    ''' <summary>
    ''' Cells(row, column) gives the cell as a Range; Cells(row, column) = value sets its value.
    ''' </summary>
    Public Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
        Get
            Return New Range(Me, CInt(RowIndex), CInt(ColumnIndex), CInt(RowIndex), CInt(ColumnIndex))
        End Get
        Set(ByVal value As Object)
            CType(Cells(RowIndex, ColumnIndex), Range).Value = value
        End Set
    End Property

    ''' <summary>The rectangle from A1 to the last row and column that hold a value.</summary>
    Public ReadOnly Property UsedRange As Range
        Get
            Dim lastRow As Integer = 1
            Dim lastColumn As Integer = 1
            For Each key As Tuple(Of Integer, Integer) In Values.Keys
                lastRow = Math.Max(lastRow, key.Item1)
                lastColumn = Math.Max(lastColumn, key.Item2)
            Next
            Return New Range(Me, 1, 1, lastRow, lastColumn)
        End Get
    End Property

    ''' <summary>Saves the whole workbook, as Excel does for the workbook formats.</summary>
    Public Sub SaveAs(ByVal Filename As String, Optional ByVal FileFormat As Object = Nothing)
        Parent.SaveAs(Filename)
    End Sub

    Public Sub Activate()
    End Sub
End Class

Public Class Range
    Public ReadOnly Property Worksheet As Worksheet
    Public ReadOnly Property Row As Integer
    Public ReadOnly Property Column As Integer
    Private ReadOnly LastRow, LastColumn As Integer
    Public ReadOnly Property Font As New Font

    Friend Sub New(ByVal sheet As Worksheet, ByVal row1 As Integer, ByVal column1 As Integer, ByVal row2 As Integer, ByVal column2 As Integer)
        Worksheet = sheet
        Row = row1
        Column = column1
        LastRow = row2
        LastColumn = column2
    End Sub

    ''' <summary>
    ''' Reading gives the value of the first cell (Nothing when empty); setting fills every cell of
    ''' the range, and Nothing or "" empties them.
    ''' </summary>
    Public Property Value As Object
        Get
            Dim result As Object = Nothing
            Worksheet.Values.TryGetValue(Tuple.Create(Row, Column), result)
            Return result
        End Get
        Set(ByVal newValue As Object)
            For r As Integer = Row To LastRow
                For c As Integer = Column To LastColumn
                    If newValue Is Nothing OrElse CStr(newValue) = "" Then
                        Worksheet.Values.Remove(Tuple.Create(r, c))
                    Else
                        Worksheet.Values(Tuple.Create(r, c)) = newValue
                    End If
                Next
            Next
        End Set
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return Me
        End Get
    End Property

    ''' <summary>Plain text has no column widths: nothing to do.</summary>
    Public Sub AutoFit()
    End Sub
End Class

Public Class Font
    Public Property Bold As Object
End Class
