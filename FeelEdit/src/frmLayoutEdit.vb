''' <summary>
''' Pairs this editor with a preview window for one layout. Load creates the preview, passing it
''' this form, places both windows side by side and centred in the screen's working area, and shows
''' the layout's main.png as the preview's background. selecteditem copies the chosen item's type
''' and bounds into the display fields. The size buttons move the selected item's edges by one pixel
''' and then reassign selecteditem so those fields refresh. Closing this form also closes the
''' preview.
''' </summary>
Public Class frmLayoutEdit
    Dim preview As frmLayoutPreview
    Dim _percorso As String
    Dim _layout As String
    Dim _selecteditem As ucLayoutItem

    Public Property selecteditem As ucLayoutItem
        Get
            Return _selecteditem
        End Get
        Set(ByVal value As ucLayoutItem)
            _selecteditem = value
            ' Nothing resets the label to "None" and every bound field to "0". A type not in the
            ' list also shows "None", but its real bounds are still shown.
            If _selecteditem Is Nothing Then
                imp_selecteditem.Text = "None"
                imp_selected_height.Text = "0"
                imp_selected_left.Text = "0"
                imp_selected_top.Text = "0"
                imp_selected_width.Text = "0"
            Else
                Select Case _selecteditem.tipo
                    Case _tipo.cabinet
                        imp_selecteditem.Text = "Cabinet Image"
                    Case _tipo.marquee
                        imp_selecteditem.Text = "Marquee Image"
                    Case _tipo.romcount
                        imp_selecteditem.Text = "Rom Coiunter"
                    Case _tipo.romlist
                        imp_selecteditem.Text = "Rom List"
                    Case Else
                        imp_selecteditem.Text = "None"
                End Select
                imp_selected_height.Text = CStr(_selecteditem.Height)
                imp_selected_left.Text = CStr(_selecteditem.Left)
                imp_selected_top.Text = CStr(_selecteditem.Top)
                imp_selected_width.Text = CStr(_selecteditem.Width)
            End If
        End Set
    End Property

    Private Sub frmLayoutEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' preview is only created in Load, so this call depends on Load having run before the form
        ' closes.
        preview.Close()
    End Sub

    Private Sub frmLayoutEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        preview = New frmLayoutPreview(Me)
        ' The combined width of both windows plus a 10-pixel gap. With widths 400 and 600 that is
        ' 1010; on a 1920-wide working area the editor's Left is 455 and the preview's Left is 455
        ' + 400 + 10 = 865.
        Dim larghezza As Integer = Me.Width + preview.Width + 10
        preview.Show()
        ' Each window is centred vertically on its own height, so windows of different heights do
        ' not share a top edge.
        Me.Top = CInt((My.Computer.Screen.WorkingArea.Height - Me.Height) / 2)
        preview.Top = CInt((My.Computer.Screen.WorkingArea.Height - preview.Height) / 2)
        Me.Left = CInt((My.Computer.Screen.WorkingArea.Width - larghezza) / 2)
        preview.Left = Me.Left + Me.Width + 10
        ' Image.FromFile throws if main.png is missing under percorso\layouts\layout. It takes the
        ' platform's separator only, so the path is built with it.
        preview.BackgroundImage = Image.FromFile(_percorso & IO.Path.DirectorySeparatorChar & "layouts" & IO.Path.DirectorySeparatorChar & _layout & IO.Path.DirectorySeparatorChar & "main.png")

    End Sub

    ''' <summary>
    ''' percorso and layout are only stored here. Load reads them later to build the main.png path,
    ''' and imp_path shows the layout name.
    ''' </summary>
    Public Sub New(ByVal percorso As String, ByVal layout As String)
        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()


        _percorso = percorso
        _layout = layout
        imp_path.Text = layout

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Grows from the top edge. Top moves up as Height grows, so the bottom edge stays put: Top 100
    ''' and Height 50 become 99 and 51, and the bottom stays at 150. These buttons act on
    ''' selecteditem, and do nothing while no item is selected; setting selecteditem again shows
    ''' its new bounds.
    ''' </summary>
    Private Sub btn_size_up_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_size_up_plus.Click
        If selecteditem Is Nothing Then Exit Sub
        selecteditem.Top -= 1
        selecteditem.Height += 1
        selecteditem = selecteditem
    End Sub

    Private Sub btn_size_up_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_size_up_minus.Click
        If selecteditem Is Nothing Then Exit Sub
        ' Shrinks from the top edge while the bottom stays fixed. Top 100 and Height 50 become 101
        ' and 49, so the bottom stays at 150.
        selecteditem.Top += 1
        selecteditem.Height -= 1
        selecteditem = selecteditem
    End Sub

    Private Sub btn_size_right_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_size_right_plus.Click
        If selecteditem Is Nothing Then Exit Sub
        ' Only Width changes, so the left edge stays where it is and the right edge moves out by
        ' one.
        selecteditem.Width += 1
        selecteditem = selecteditem
    End Sub

    Private Sub btn_size_right_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_size_right_minus.Click
        If selecteditem Is Nothing Then Exit Sub
        ' The right edge moves in by one, and Left is unchanged.
        selecteditem.Width -= 1
        selecteditem = selecteditem
    End Sub
End Class
