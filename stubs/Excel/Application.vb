' Stand-in for Excel automation (the Excel.Application host program that Module1.open_excel reaches
' late-bound through GetObject("", "Excel.Application")). A workbook is a plain UTF-8 text file: a
' line with no tab names a sheet (in sheet order); a line "sheet<TAB>row<TAB>column<TAB>value" holds
' one cell. In values, "\" is written "\\", and tab, CR and LF are written "\t", "\r" and "\n".
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

' In namespace Excel so that its Application class does not hide System.Windows.Forms.Application.
Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application

        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>The application itself, as Excel's Application property of its objects.</summary>
        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        ''' <summary>Closes every workbook without saving.</summary>
        Public Sub Quit()
            Workbooks.Books.Clear()
        End Sub

    End Class

    Public Class Workbooks

        Friend ReadOnly Books As New List(Of Workbook)

        ''' <summary>1-based, in the order the workbooks were opened.</summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Workbook
            Get
                Return Books(index - 1)
            End Get
        End Property

        Public Function Open(ByVal path As String) As Workbook
            Dim book As New Workbook(path)
            Books.Add(book)
            Return book
        End Function

    End Class

    Public Class Workbook

        Private ReadOnly path As String
        Private ReadOnly sheetList As New List(Of Worksheet)

        ''' <summary>Kept as set; Quit never prompts, so it changes nothing else.</summary>
        Public Property Saved As Boolean = True

        Friend Sub New(ByVal path As String)
            Me.path = path
            For Each line In File.ReadAllLines(path)
                Dim f = line.Split(ControlChars.Tab)
                If f.Length = 1 Then
                    If line <> "" Then sheetList.Add(New Worksheet(line))
                Else
                    Sheets(f(0)).Cells(CInt(f(1)), CInt(f(2))).Value = Regex.Unescape(f(3))
                End If
            Next
        End Sub

        ''' <summary>A sheet by name or by 1-based number.</summary>
        Public Function Sheets(ByVal index As Object) As Worksheet
            If TypeOf index Is String Then
                Dim sheet = sheetList.Find(Function(s) String.Equals(s.Name, index, StringComparison.OrdinalIgnoreCase))
                If sheet Is Nothing Then Throw New ArgumentException("No sheet named " & index)
                Return sheet
            End If
            Return sheetList(CInt(index) - 1)
        End Function

        Public Sub Save()
            Using w As New StreamWriter(path, False, New Text.UTF8Encoding(False))
                For Each sheet In sheetList
                    w.WriteLine(sheet.Name)
                Next
                For Each sheet In sheetList
                    For Each pair In sheet.CellMap.OrderBy(Function(p) p.Key.Item1).ThenBy(Function(p) p.Key.Item2)
                        If pair.Value.Text = "" Then Continue For
                        Dim text = pair.Value.Text.Replace("\", "\\").Replace(ControlChars.Tab, "\t").Replace(ControlChars.Cr, "\r").Replace(ControlChars.Lf, "\n")
                        w.WriteLine(String.Join(ControlChars.Tab, sheet.Name, pair.Key.Item1, pair.Key.Item2, text))
                    Next
                Next
            End Using
            Saved = True
        End Sub

    End Class

    Public Class Worksheet

        Public ReadOnly Property Name As String
        Friend ReadOnly CellMap As New Dictionary(Of Tuple(Of Integer, Integer), Range)

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>
        ''' The cell at the 1-based row and column. Assigning to it (Cells(r, c) = v) sets the cell's
        ''' Value, as Excel's default member does.
        ''' </summary>
        Public Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
            Get
                Dim key = Tuple.Create(row, column)
                If Not CellMap.ContainsKey(key) Then CellMap(key) = New Range()
                Return CellMap(key)
            End Get
            Set(ByVal value As Object)
                CType(Cells(row, column), Range).Value = value
            End Set
        End Property

    End Class

    Public Class Range

        Public Property Value As Object

        ''' <summary>The value as text; "" for an empty cell.</summary>
        Public ReadOnly Property Text As String
            Get
                Return If(Value Is Nothing, "", Value.ToString())
            End Get
        End Property

    End Class

End Namespace
