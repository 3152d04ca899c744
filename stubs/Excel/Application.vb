' STAND-IN for Excel's interop assembly (Microsoft.Office.Interop.Excel), which writes through
' ClosedXML: Excel can't be had here. Only what the forms' export buttons call.

''' <summary>Stands for a running Excel; it keeps the workbooks opened through it.</summary>
Public Class Application

    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>Ends the stand-in: workbooks still open are closed unsaved.</summary>
    Public Sub Quit()
        Workbooks.CloseAll()
    End Sub

End Class
