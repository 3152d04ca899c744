' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>Stands for a running Excel.</summary>
Public Class Application

    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>No Excel process was started, so there is nothing to end; a workbook left open is
    ''' dropped unsaved with this object.</summary>
    Public Sub Quit()
    End Sub

End Class
