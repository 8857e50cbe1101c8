' Stand-in for Excel's automation library (Microsoft.Office.Interop.Excel), a host program that
' cannot be had here. It keeps the cells of the workbook added from a template and tells on
' standard output, a line each, what a user would see: the workbook, each cell, a print or preview.
Namespace Global.Microsoft.Office.Interop.Excel

    Friend Enum Constants
        xlRight = -4152
    End Enum

    Friend Class Application

        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks(Me)
        Public Property ActiveWorkbook As Workbook

        ' The cell of the active sheet of the active workbook.
        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(ActiveWorkbook.Worksheets(1), RowIndex, ColumnIndex)
            End Get
        End Property

        Public Sub Quit()
            Console.WriteLine("Excel: quit")
        End Sub

    End Class

    Friend Class Workbooks

        Private ReadOnly Aplicacion As Application

        Friend Sub New(ByVal aplicacion As Application)
            Me.Aplicacion = aplicacion
        End Sub

        Public Function Add(ByVal Template As Object) As Workbook
            If Not IO.File.Exists(CStr(Template)) Then
                ' A template that does not exist raises FileNotFoundException in this stub, while
                ' Excel reports the failure as a COM exception.
                Throw New IO.FileNotFoundException("Excel cannot find the template " & CStr(Template), CStr(Template))
            End If
            Console.WriteLine("Excel: workbook added from template " & CStr(Template))
            Aplicacion.ActiveWorkbook = New Workbook()
            Return Aplicacion.ActiveWorkbook
        End Function

    End Class

    Friend Class Workbook

        Private ReadOnly Hoja As New Worksheet()

        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                ' Any index gives the workbook's single sheet in this stub, unlike Excel, where
                ' Worksheets(Index) gives the sheet at that index and fails for one that does not
                ' exist.
                Return Hoja
            End Get
        End Property

        Public Sub Close(ByVal SaveChanges As Boolean)
            Console.WriteLine("Excel: workbook closed, saved " & SaveChanges)
        End Sub

    End Class

    Friend Class Worksheet

        Friend ReadOnly Valores As New Dictionary(Of String, Object)

        Public Sub PrintOut()
            Console.WriteLine("Excel: sheet printed, " & Valores.Count & " cells")
        End Sub

        Public Sub PrintPreview()
            Console.WriteLine("Excel: sheet previewed, " & Valores.Count & " cells")
        End Sub

    End Class

    Friend Class Range

        Private ReadOnly Hoja As Worksheet
        Private ReadOnly Fila As Integer
        Private ReadOnly Columna As Integer

        Friend Sub New(ByVal hoja As Worksheet, ByVal fila As Integer, ByVal columna As Integer)
            Me.Hoja = hoja
            Me.Fila = fila
            Me.Columna = columna
        End Sub

        Public Property Value As Object
            Get
                Dim valor As Object = Nothing
                Hoja.Valores.TryGetValue(Fila & "," & Columna, valor)
                Return valor
            End Get
            Set(ByVal valor As Object)
                Hoja.Valores(Fila & "," & Columna) = valor
                Console.WriteLine("Excel: cell (" & Fila & ", " & Columna & ") = " & Convert.ToString(valor, Globalization.CultureInfo.InvariantCulture))
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As Object
            Set(ByVal alineacion As Object)
                Console.WriteLine("Excel: cell (" & Fila & ", " & Columna & ") aligned " & alineacion.ToString())
            End Set
        End Property

    End Class

End Namespace
