''' <summary>
''' Defines four item kinds and a control whose tipo property stores the kind when set and reshapes
''' the preview: a highlighted four-line list, a single count line, or blank text.
''' </summary>
Public Enum _tipo
    [romlist] = 0
    [romcount] = 1
    [marquee] = 2
    [cabinet] = 3

End Enum

Public Class ucLayoutItem
    ''' <summary>
    ''' Nothing gives the enum's zero value, romlist, but the preview text stays unset until tipo is
    ''' assigned.
    ''' </summary>
    Private tipoitem As _tipo = Nothing

    Private Sub item_fondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles item_fondo.Click
        ' Clicking the background text gives focus to the whole control.
        Me.Focus()
    End Sub

    Public Property tipo() As _tipo

        Get
            Return tipoitem
        End Get
        Set(ByVal value As _tipo)
            tipoitem = value
            Select Case tipoitem
                Case [_tipo].romlist
                    item_testo_evidenziato.Visible = True
                    item_fondo.Text = "Unselected Item" & vbCrLf & "Unselected Item" & vbCrLf & "Unselected Item" & vbCrLf & "Unselected Item"
                Case [_tipo].romcount
                    item_testo_evidenziato.Visible = False
                    item_fondo.Text = "Rom Count 100/100"
                Case [_tipo].marquee, [_tipo].cabinet
                    item_testo_evidenziato.Visible = False
                    item_fondo.Text = ""
            End Select
        End Set
    End Property

End Class
