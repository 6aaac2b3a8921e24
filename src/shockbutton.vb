''' <summary>
''' One result tile: the name label, the Flash movie and the rank label show its data, and hovering
''' over the name or the movie opens a modal frmPrinciple after copying this tile's details into
''' shared variables.
''' </summary>
Public Class shockbutton
    ''' <summary>
    ''' Kept only to be handed on as principleHelp when a hover opens the details window.
    ''' </summary>
    Dim helpFileURL As String = ""               ' hold the URL of the details page
    ''' <summary>
    ''' Set only through principleID; shockarray does not set it, so hovers pass an empty string
    ''' unless a caller does.
    ''' </summary>
    Dim principleIDshock As String = ""          ' hold the ID of the principle

    ''' <summary>
    ''' No backing field: the label text is the stored value, so reading returns whatever the label
    ''' currently shows.
    ''' </summary>
    Public Property principleName() As String
        Get                                      ' return the principle name label
            Return lblPrincipleName.Text
        End Get
        Set(ByVal Value As String)
            lblPrincipleName.Text = Value

        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the Movie property of the Flash control directly, so the value handed on as
    ''' principleFile on hover is whatever the control holds.
    ''' </summary>
    Public Property shockwaveMovie() As String
        Get                                      ' return the shockwaveMovie url
            Return AxPrincipleShockwave.Movie
        End Get
        Set(ByVal Value As String)
            AxPrincipleShockwave.Movie = Value

        End Set
    End Property

    Public Property helpFile() As String
        Get                                       ' return the details page url

            Return helpFileURL
        End Get
        Set(ByVal Value As String)

            helpFileURL = Value
        End Set
    End Property

    Public Property principleID() As String
        Get                                       ' return the Id of the principle

            Return principleIDshock
        End Get
        Set(ByVal Value As String)

            principleIDshock = Value
        End Set
    End Property


    Private Sub lblPrincipleName_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles lblPrincipleName.Click

        Try

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")

        End Try
    End Sub

    ''' <summary>
    ''' The getter returns the displayed label, not the value passed in, so setting 2 then reading
    ''' gives 2nd. The setter matches the exact string: 1 to 3 get fixed labels and anything else
    ''' gets th appended, so 7 gives 7th and 01 gives 01th.
    ''' </summary>
    Public Property assignTxt() As String
        Get
            Return lblname.Text
        End Get

        Set(ByVal Value As String)
            ' Every language code, including empty and unknown ones, produces the same English
            ' labels except CHI, so a new language only changes the output if its branch gets its
            ' own text.
            If language = "" Then

                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "GER" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "JAP" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "TUR" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "SPA" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "MX" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "FR" Then
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            ElseIf language = "CHI" Then
                ' Only ranks 1 to 3 are translated here; higher ranks still get the English th
                ' suffix.
                Select Case Value
                    Case "1"
                        lblname.Text = "最有可能的"
                    Case "2"
                        lblname.Text = "第二的"
                    Case "3"
                        lblname.Text = "第三的"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            Else
                Select Case Value
                    Case "1"
                        lblname.Text = "Most Likely"
                    Case "2"
                        lblname.Text = "2nd"
                    Case "3"
                        lblname.Text = "3rd"
                    Case Else
                        lblname.Text = Value & "th"
                End Select
            End If

        End Set

    End Property

    ''' <summary>
    ''' The details window takes no arguments, so the mouse position and this tile's name, movie,
    ''' details page and ID must be written to the shared variables before ShowDialog, which blocks
    ''' this handler until the window is closed.
    ''' </summary>
    Private Sub lblPrincipleName_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrincipleName.MouseHover
        Dim frmPrinciple1 As New frmPrinciple()

        ' Control.MousePosition is in screen coordinates, not relative to this tile.
        principleLocation = Control.MousePosition    ' location of triggering control
        MatrixModule1.principleName = lblPrincipleName.Text        ' transfer details public variables
        principleFile = AxPrincipleShockwave.Movie
        principleHelp = helpFileURL
        principleIDhelp = principleIDshock

        frmPrinciple1.Hide()
        frmPrinciple1.ShowDialog()
        frmPrinciple1.Dispose()

    End Sub

    ''' <summary>
    ''' Runs on HoverActivate from MyFlashButton and repeats the label hover steps exactly, so a
    ''' change to what the details window receives must be made in both handlers.
    ''' </summary>
    Private Sub AxPrincipleShockwave_Hover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxPrincipleShockwave.HoverActivate
        Dim frmPrinciple1 As New frmPrinciple()

        principleLocation = Control.MousePosition    ' location of triggering control
        MatrixModule1.principleName = lblPrincipleName.Text        ' transfer details public variables
        principleFile = AxPrincipleShockwave.Movie
        principleHelp = helpFileURL
        principleIDhelp = principleIDshock

        frmPrinciple1.Hide()
        ' A new window is created for each hover, and ShowDialog keeps this handler from returning
        ' until it closes.
        frmPrinciple1.ShowDialog()
        frmPrinciple1.Dispose()
    End Sub

    Private Sub shockbutton_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
