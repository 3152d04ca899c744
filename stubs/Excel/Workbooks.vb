' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>The workbooks of an Application.</summary>
Public Class Workbooks

    ''' <summary>A new blank workbook with one sheet. The forms pass no template, or
    ''' Missing.Value, so Template is not read.</summary>
    Public Function Add(Optional Template As Object = Nothing) As Workbook
        Return New Workbook()
    End Function

End Class
