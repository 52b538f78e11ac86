''' <summary>
''' A box DatasetOrganizer draws: rect on its canvas, vtype 0 species, 1 sample, 2 replicate, and
''' rrectID, the index in the AppState collection of that kind.
''' </summary>
Friend Class ItemBox
    Friend rect As Rectangle
    Friend vtype As Long
    Friend rrectID As Long
    Friend pointedState As Boolean, dragDrawn As Boolean, draggedOverState As Boolean

    Friend Sub New(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal id As Long, ByVal vtype As Long)
        rect = New Rectangle(x, y, w, h)
        rrectID = id
        Me.vtype = vtype
    End Sub
End Class

''' <summary>
''' An entry of the pop-up menu of an ItemBox (vchRef), placed dx, dy from the box's corner.
''' </summary>
Friend Class ContextMenuEntry
    Friend r As Rectangle, rectinner As Rectangle
    Friend colBg As Color, colFr As Color
    Friend caption As String
    Friend ID As Long
    Friend vchRef As ItemBox

    Friend Sub New(ByVal owner As ItemBox, ByVal dx As Integer, ByVal dy As Integer, ByVal w As Integer, ByVal h As Integer, ByVal colBg As Color, ByVal colFr As Color, ByVal caption As String, ByVal id As Long)
        vchRef = owner
        r = New Rectangle(owner.rect.X + dx, owner.rect.Y + dy, w, h)
        rectinner = New Rectangle(r.X + 1, r.Y + 1, r.Width - 2, r.Height - 2)
        Me.colBg = colBg
        Me.colFr = colFr
        Me.caption = caption
        Me.ID = id
    End Sub
End Class
