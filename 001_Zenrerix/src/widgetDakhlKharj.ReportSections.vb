Partial Public Class widgetDakhlKharj

    ''' <summary>
    ''' The sections of the two reports a click on the chart opens: the receipts and the costs (the
    ''' costs chart asks for the same one).
    ''' </summary>
    Private Const rptUserControls_payList As Integer = 16
    Private Const rptUserControls_tashilList As Integer = 15

End Class
