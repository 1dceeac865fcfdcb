' Stand-in for the Spread grid control's input-cell add-on (GrapeCity.Win.Spread.InputMan):
' the text cell type one settings page uses, with its shortcut keys. See README.md in this folder.

Namespace GrapeCity.Win.Spread.InputMan.CellType

    ''' <summary>A key and the editor action it runs (kept; "ShortcutClear" clears the cell being edited).</summary>
    Public Class ShortcutDictionaryEntry
        Public ReadOnly Property Key As Keys
        Public ReadOnly Property Action As String

        Public Sub New(key As Keys, action As String)
            Me.Key = key
            Me.Action = action
        End Sub
    End Class

    Public Class ShortcutDictionary
        Inherits System.Collections.ObjectModel.Collection(Of ShortcutDictionaryEntry)

        Public Sub AddRange(entries As ShortcutDictionaryEntry())
            For Each e In entries
                Add(e)
            Next
        End Sub
    End Class

    ''' <summary>A text cell (multi-line or read-only as set).</summary>
    Public Class GcTextBoxCellType
        Inherits FarPoint.Win.Spread.CellType.TextCellType

        Public Property BackgroundImage As FarPoint.Win.Picture
        Public Property ClearCollection As Boolean
        Public ReadOnly Property ShortcutKeys As New ShortcutDictionary()
    End Class

End Namespace
