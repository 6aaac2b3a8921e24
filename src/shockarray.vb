''' <summary>
''' Keeps a list of shockbutton tiles and the child controls of HostContainer in step: every add or
''' remove touches both, so an index into this list matches a tile shown in the container.
''' </summary>
Public Class shockarray

    Inherits CollectionBase                ' Make this class a collection
    Public ReadOnly HostContainer As Control

    ''' <summary>
    ''' The tile is added before its details are set; ID goes through assignTxt, so ID 2 shows the
    ''' rank label 2nd, while principleID is left empty.
    ''' </summary>
    Public Sub AddNewShockButton(ByRef PrincipleMovie As String, ByRef Principlename As String, ByRef PrincipleFile As String, ByVal ID As String)

        Dim newShock As New shockbutton            ' instantiate a shockbutton
        List.Add(newShock)                         ' add it to the internal collection
        HostContainer.Controls.Add(newShock)       ' add it to the containers control collection
        newShock.principleName = Principlename    ' transfer details
        newShock.shockwaveMovie = PrincipleMovie
        newShock.helpFile = PrincipleFile
        newShock.assignTxt = ID
        newShock = Nothing                         ' free the object
    End Sub

    Public Sub New(ByRef container As Control)  ' the container has to be passed in at instantiation

        HostContainer = container

    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Integer) As shockbutton
        Get                                     ' return the indexed item

            Return List.Item(Index)

        End Get
    End Property

    ''' <summary>
    ''' Only the last tile is removed, and an empty collection is left as it is; the tile leaves the
    ''' container first while Item(Count - 1) still finds it.
    ''' </summary>
    Public Sub Remove()                         ' remove one from the end of the collection

        If Count > 0 Then

            Dim lastShock As shockbutton = Item(Count - 1)
            HostContainer.Controls.Remove(lastShock)    ' remove it from the container collection
            List.RemoveAt(Count - 1)            ' remove it from the internal collection
            lastShock.Dispose()                 ' release the tile and its child controls

        End If

    End Sub

End Class
