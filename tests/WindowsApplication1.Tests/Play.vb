''' <summary>
''' Plays the game form as a user does: clicks on its buttons, and answers to the prompt that ends
''' a game.
''' </summary>
Friend Module Play
    ''' <summary>
    ''' Names of the grid's buttons, Button1 to Button9.
    ''' </summary>
    Friend ReadOnly Grid As String() = Enumerable.Range(1, 9).Select(Function(n) "Button" & n).ToArray()

    Function TextOf(game As Form, name As String) As String
        Return game.Controls(name).Text
    End Function

    Sub Click(game As Form, ParamArray names() As String)
        For Each name In names
            CType(game.Controls(name), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Clicks the first grid button that is not locked until the score reads target.
    ''' </summary>
    Sub ScoreTo(game As Form, target As Integer)
        Do While TextOf(game, "Label3") <> target.ToString()
            Click(game, Grid.First(Function(name) TextOf(game, name) <> "ガッ"))
        Loop
    End Sub

    ''' <summary>
    ''' Runs the started countdown out at 1 ms a tick and answers each prompt with answer, or
    ''' cancels it when answer is Nothing. Returns the prompts' texts.
    ''' </summary>
    Function PlayOut(game As ぬるぽ叩き, answer As String) As List(Of String)
        Dim prompts As New List(Of String)
        Dim responder As New Timer With {.Interval = 20}
        AddHandler responder.Tick,
            Sub()
                For Each prompt In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot game).ToList()
                    prompts.Add(prompt.Controls.OfType(Of Label)().Single().Text)
                    prompt.Controls.OfType(Of TextBox)().Single().Text = answer
                    CType(If(answer Is Nothing, prompt.CancelButton, prompt.AcceptButton), Button).PerformClick()
                Next
            End Sub
        responder.Start()
        game.Timer1.Interval = 1
        Dim deadline = Now.AddSeconds(60)
        Do While game.Timer1.Enabled AndAlso Now < deadline
            Application.DoEvents()
        Loop
        responder.Dispose()
        Return prompts
    End Function
End Module
