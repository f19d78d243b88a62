' Stand-in for Microsoft Excel, which can't be had here (no COM, no Excel): only the automation
' members that the screens call. It opens the real workbook and hands the reading to
' ExcelDataReader; numbers come back as Double, text as String and an empty cell as Nothing.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As Workbooks
        Public Property ActiveWorkbook As Workbook

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public Sub Quit()
            ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        Public Function Open(Filename As String) As Workbook
            app.ActiveWorkbook = New Workbook(Filename)
            Return app.ActiveWorkbook
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sheetList As New List(Of Worksheet)

        Friend Sub New(Filename As String)
            Using stream = File.Open(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim sheet As New Worksheet
                        While reader.Read()
                            For column = 0 To reader.FieldCount - 1
                                sheet.values(Tuple.Create(reader.Depth + 1, column + 1)) = reader.GetValue(column)
                            Next
                        End While
                        sheetList.Add(sheet)
                    Loop While reader.NextResult()
                End Using
            End Using
        End Sub

        ''' <summary>The sheet at this position, counted from 1.</summary>
        Public ReadOnly Property Sheets(Index As Integer) As Worksheet
            Get
                Return sheetList(Index - 1)
            End Get
        End Property

        ''' <summary>The stand-in only reads, so there is nothing to save.</summary>
        Public Sub Close(SaveChanges As Boolean, Filename As String)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public ReadOnly Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
            Get
                Dim value As Object = Nothing
                values.TryGetValue(Tuple.Create(RowIndex, ColumnIndex), value)
                Return New Range(value)
            End Get
        End Property
    End Class

    Public Class Range
        Public ReadOnly Property Value As Object

        Friend Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

End Namespace
