' Stand-in for Microsoft Excel, which cannot run here: CreateObject("Excel.Application") finds this
' class by its ProgId. It holds the cells the program writes, and when made visible writes them as
' a CSV file, Excel.Application.csv in the temporary folder, where a user or a test can read them.

<System.Runtime.InteropServices.ProgId("Excel.Application")>
Public Class Application

    Public ReadOnly Property Workbooks As New Workbooks

    Public WriteOnly Property Visible As Boolean
        Set(value As Boolean)
            If value Then
                Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "Excel.Application.csv")
                File.WriteAllText(path, Workbooks.Last.Sheets(1).ToCsv())
            End If
        End Set
    End Property

End Class

Public Class Workbooks
    Inherits List(Of Workbook)

    Public Overloads Function Add() As Workbook
        Dim book As New Workbook
        MyBase.Add(book)
        Return book
    End Function

End Class

Public Class Workbook

    Private ReadOnly _sheets As New List(Of Worksheet) From {New Worksheet}

    ' Excel counts sheets from 1.
    Public ReadOnly Property Sheets(index As Object) As Worksheet
        Get
            ' Unlike Excel, which also accepts a sheet name here, this stub passes the index
            ' through CInt, so a name throws a conversion error; each workbook also holds only
            ' sheet 1.
            Return _sheets(CInt(index) - 1)
        End Get
    End Property

End Class

Public Class Worksheet

    Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    Public ReadOnly Property Cells(row As Object, column As Object) As Range
        Get
            Return New Range(Me, Tuple.Create(CInt(row), CInt(column)))
        End Get
    End Property

    Friend Function ToCsv() As String
        If Values.Count = 0 Then Return ""
        Dim rows As Integer = Values.Keys.Max(Function(k) k.Item1)
        Dim cols As Integer = Values.Keys.Max(Function(k) k.Item2)
        Dim text As New System.Text.StringBuilder
        For r As Integer = 1 To rows
            Dim fields As New List(Of String)
            For c As Integer = 1 To cols
                Dim v As Object = Nothing
                Values.TryGetValue(Tuple.Create(r, c), v)
                Dim s As String = If(v Is Nothing, "", v.ToString())
                If s.Contains(",") OrElse s.Contains("""") OrElse s.Contains(vbLf) Then s = """" & s.Replace("""", """""") & """"
                fields.Add(s)
            Next
            text.AppendLine(String.Join(",", fields))
        Next
        Return text.ToString()
    End Function

End Class

Public Class Range

    Private ReadOnly _sheet As Worksheet
    Private ReadOnly _cell As Tuple(Of Integer, Integer)

    Friend Sub New(sheet As Worksheet, cell As Tuple(Of Integer, Integer))
        _sheet = sheet
        _cell = cell
    End Sub

    ''' <summary>
    ''' This property is write-only here, whereas Excel's Range.Value can also be read back.
    ''' </summary>
    Public WriteOnly Property Value As Object
        Set(v As Object)
            _sheet.Values(_cell) = v
        End Set
    End Property

End Class
