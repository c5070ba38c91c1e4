''' <summary>
''' On load, sets the base-info label's font to Arial Black, sized 6 times script.sf.
''' </summary>
Public Class FormBaseInfo
    ''' <summary>
    ''' ロード
    ''' </summary>
    Private Sub FormBaseInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The label's current style is kept, so only its family and size change.
        Me.LabelBaseInfo.Font = New Font("Arial Black", 6 * script.sf, Me.LabelBaseInfo.Font.Style)
    End Sub
End Class
