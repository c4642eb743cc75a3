''' <summary>
''' Lets the user drag the two layout items (item_RomList and item_romcount) around the preview with
''' the mouse, and tells the owning frmLayoutEdit which item is selected. MouseDown records the grab
''' point inside the item and sets Dragging. MouseMove then shifts the item by the pointer's offset
''' from that point, so the point stays under the cursor, and MouseUp clears Dragging. Both items
''' share these fields. Focus turns an item red and stores it in _padre.selecteditem. Clicking the
''' form background moves focus to Label1 and clears the selection. LostFocus turns an item back to
''' LightGray only when Label1 or one of the two items now has focus. The focus and click handlers
''' read _padre, so the form has to be built with its parent.
''' </summary>
Public Class frmLayoutPreview
    Private cursorX As Integer
    Private CursorY As Integer
    Private Dragging As Boolean
    Dim _padre As frmLayoutEdit
    Private Sub item_RomList_MouseDown(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.MouseEventArgs) _
                                         Handles item_RomList.MouseDown, item_romcount.MouseDown
        Dragging = True
        cursorX = e.X
        CursorY = e.Y
    End Sub

    Private Sub item_RomList_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                           Handles item_RomList.MouseMove, item_romcount.MouseMove
        If (Dragging = True) Then
            Dim TheControl As ucLayoutItem
            TheControl = sender
            TheControl.Left = TheControl.Left + (e.X - cursorX)
            TheControl.Top = TheControl.Top + (e.Y - CursorY)
            TheControl.BringToFront()
        End If
    End Sub

    Private Sub item_RomList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                          Handles item_RomList.MouseUp, item_romcount.MouseUp
        Dragging = False
    End Sub

    Private Sub item_RomList_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
                                           Handles item_RomList.GotFocus, item_romcount.GotFocus
        Dim myitem As ucLayoutItem = sender
        myitem.BackColor = Color.Red
        _padre.selecteditem = myitem
    End Sub

    Private Sub item_RomList_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
                                           Handles item_RomList.LostFocus, item_romcount.LostFocus
        If Label1.Focused Or item_romcount.Focused Or item_RomList.Focused Then
            Dim myitem As ucLayoutItem = sender
            myitem.BackColor = Color.LightGray
        End If
    End Sub

    Private Sub frmLayoutPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Label1.Focus()
        _padre.selecteditem = Nothing
    End Sub



    Private Sub frmLayoutPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New(ByVal padre As frmLayoutEdit)
        InitializeComponent()
        _padre = padre
    End Sub
End Class
