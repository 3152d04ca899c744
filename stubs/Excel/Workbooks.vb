' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>The workbooks an Application has open.</summary>
Public Class Workbooks

    Private ReadOnly open As New List(Of Workbook)

    ''' <summary>A new blank workbook with one sheet. The forms pass no template, or
    ''' Missing.Value, so Template is not read.</summary>
    Public Function Add(Optional Template As Object = Nothing) As Workbook
        Dim book As New Workbook()
        open.Add(book)
        Return book
    End Function

    Friend Sub CloseAll()
        For Each book In open
            book.Close()
        Next
        open.Clear()
    End Sub

End Class
