' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>A workbook held in a ClosedXML workbook, with one sheet.</summary>
Public Class Workbook

    Friend ReadOnly Book As New ClosedXML.Excel.XLWorkbook()
    Private ReadOnly sheet As Worksheet

    Friend Sub New()
        sheet = New Worksheet(Me, Book.AddWorksheet("Sheet1"))
    End Sub

    ''' <summary>The sheet in front. Typed Object, as the forms cast or assign it to Worksheet.</summary>
    Public ReadOnly Property ActiveSheet As Object
        Get
            Return sheet
        End Get
    End Property

    ''' <summary>Closes the workbook; what was not saved is dropped, whatever SaveChanges says.</summary>
    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        Book.Dispose()
    End Sub

End Class
