Public Class PrintPrev

    ''' <summary>
    ''' The pages are the ones the Print window draws, from its picture and layout as they are now.
    ''' </summary>
    Private Sub PrintDocp1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocp1.PrintPage
        Print.PrintDocp1_PrintPage(sender, e)
    End Sub

    ''' <summary>
    ''' A preview opened again after closing is a new window, so it takes the copy count from nlst1.
    ''' Mono's preview has a ToolBar whose Print button (Tag 0) does nothing, so it prints here, on
    ''' the printer again, since the preview leaves its own PrintController on the document.
    ''' </summary>
    Private Sub PrintPrev_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintDocp1.PrinterSettings.Copies = Print.nlst1.Value
        For Each item As Control In Controls
            If TypeOf item Is ToolBar Then AddHandler CType(item, ToolBar).ButtonClick, AddressOf ToolBar_ButtonClick
        Next
    End Sub

    Private Sub ToolBar_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
        If Equals(e.Button.Tag, 0) Then
            PrintDocp1.PrintController = New Printing.StandardPrintController
            PrintDocp1.Print()
        End If
    End Sub
End Class
