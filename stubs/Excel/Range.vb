' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>The cells of a sheet, written one at a time through the default property.</summary>
Public Class Range

    Private ReadOnly sheet As ClosedXML.Excel.IXLWorksheet

    Friend Sub New(ByVal sheet As ClosedXML.Excel.IXLWorksheet)
        Me.sheet = sheet
    End Sub

    ''' <summary>Writes the cell at (RowIndex, ColumnIndex), both 1-based: Nothing or DBNull leaves
    ''' it empty, a String is kept as text, numbers, dates and Booleans keep their type.</summary>
    Default Public WriteOnly Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
        Set(ByVal value As Object)
            Dim cell = sheet.Cell(RowIndex, ColumnIndex)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                cell.Clear(ClosedXML.Excel.XLClearOptions.Contents)
            ElseIf TypeOf value Is String Then
                cell.SetValue(Of String)(CStr(value))
            Else
                cell.Value = value
            End If
        End Set
    End Property

End Class
