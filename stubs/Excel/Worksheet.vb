' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>One sheet of a Workbook.</summary>
Public Class Worksheet

    Private ReadOnly owner As Workbook

    Friend Sub New(ByVal owner As Workbook, ByVal sheet As ClosedXML.Excel.IXLWorksheet)
        Me.owner = owner
        Cells = New Range(sheet)
    End Sub

    ''' <summary>All the sheet's cells: Cells(row, column) = value writes one (1-based).</summary>
    Public ReadOnly Property Cells As Range

    ''' <summary>Saves the whole workbook as an .xlsx file at Filename, replacing any file there.</summary>
    Public Sub SaveAs(ByVal Filename As String)
        Using file As New IO.FileStream(Filename, IO.FileMode.Create)
            owner.Book.SaveAs(file)
        End Using
    End Sub

End Class
