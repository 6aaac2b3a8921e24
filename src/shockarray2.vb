''' <summary>
''' Has the same members and behaviour as shockarray: a shockbutton list mirrored into the child
''' controls of HostContainer.
''' </summary>
Public Class shockarray2

    Inherits CollectionBase                ' Make this class a collection
    Public ReadOnly HostContainer As Control

    ''' <summary>
    ''' Creates the tile, adds it to the list and the container, then copies name, movie, details
    ''' page and rank; assignTxt turns ID 3 into 3rd, and principleID stays empty.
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
    ''' Takes the last tile off the container before removing it from the list, because Item(Count -
    ''' 1) reads the list; on zero items nothing happens.
    ''' </summary>
    Public Sub Remove()                         ' remove one from the end of the collection

        If Count > 0 Then

            HostContainer.Controls.Remove(Item(Count - 1))    ' remove it from the container collection
            Item(Count - 1).Dispose()           ' release the tile and its control
            List.RemoveAt(Count - 1)            ' remove it from the internal collection

        End If

    End Sub

End Class
