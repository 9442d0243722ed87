''' <summary>
''' Fills the update-check window with one randomly chosen message, plus a credit line for some
''' messages, and centres both labels horizontally. The whole job runs once, in the form's Load
''' handler.
''' </summary>
Public Class checking4updates
    Private Sub checking4updates_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Cleared first because the earlier messages never touch it, so only the branches that set
        ' a credit show one.
        lbl_Submitter.Text = ""

        Dim Randomiser As New Random
        ' Next(0, 200) returns a value from 0 to 199, because the upper bound is exclusive.
        Dim Randomised = Randomiser.Next(0, 200)

        ' The first matching upper limit wins, so each ElseIf takes the next band of ten values.
        ' The range 0 to 10 gives 11 values to the first message, and 11 to 20 go to the second. A
        ' roll of 105 fails every test up to 100 and lands in the 110 band.
        If Randomised <= 10 Then
            lbl_NewEverytime.Text = "btw wobble says hi"
        ElseIf Randomised <= 20 Then
            lbl_NewEverytime.Text = "discord ripoff"
        ElseIf Randomised <= 30 Then
            lbl_NewEverytime.Text = "idk what I should say"
        ElseIf Randomised <= 40 Then
            lbl_NewEverytime.Text = "submit things to put here in HH"
        ElseIf Randomised <= 50 Then
            lbl_NewEverytime.Text = "i came in like a dexeeeonnn"
        ElseIf Randomised <= 60 Then
            lbl_NewEverytime.Text = "get it out WOGGYWOL"
        ElseIf Randomised <= 70 Then
            lbl_NewEverytime.Text = "<insert ded meme here>"
        ElseIf Randomised <= 80 Then
            lbl_NewEverytime.Text = "My mum says Wobble eats potatoes"
        ElseIf Randomised <= 90 Then
            lbl_NewEverytime.Text = "back to makin caves i see"
        ElseIf Randomised <= 100 Then
            lbl_NewEverytime.Text = "exde"
        ElseIf Randomised <= 110 Then
            lbl_NewEverytime.Text = "shoutouts to mossyhops"
            lbl_Submitter.Text = "Submitted by: PebbleFan#1001"
        ElseIf Randomised <= 120 Then
            lbl_NewEverytime.Text = "can i get the breadbug role"
            lbl_Submitter.Text = "Submitted by: RockHopper#1002"
        ElseIf Randomised <= 130 Then
            lbl_NewEverytime.Text = "cave bob dies in infinity war"
            lbl_Submitter.Text = "Submitted by: PebbleFan#1001"
        ElseIf Randomised <= 140 Then
            lbl_NewEverytime.Text = "OwO   succy succy the joosi"
            lbl_Submitter.Text = "Submitted by: MossyStone#1003"
        ElseIf Randomised <= 150 Then
            lbl_NewEverytime.Text = "Olimar! I'm so glad you're safe! Yes, very glad. Quite glad. But..." & vbNewLine & "Sadly, I have an announcement that is not so glad:" & vbNewLine & "Our company is going under. Yes. We're finished..." & vbNewLine & "On his first mission, Louie here met a ravenous space bunny..." & vbNewLine & "And his entire load of golden Pikpik brand carrots was eaten!" & vbNewLine & "I took out an enormous loan to repay the debt from this loss!" & vbNewLine & "I decided to sell off corporate assets to repay the loan..." & vbNewLine & "But the only asset we had to sell was your ship, the S.S. Dolphin." & vbNewLine & "As for the rest of our loan..." & vbNewLine & "We have no means to repay it!" & vbNewLine & "Olimar! What is that?" & vbNewLine & "You brought that back as a souvenir for your kid?" & vbNewLine & "Treasure! Treasure! Treasure! Money! Money! Money! Money!" & vbNewLine & "Initiating valuation of recovered treasure. This artifact is worth..." & vbNewLine & "100 Pokos!" & vbNewLine & "This thing's worth 100 Pokos?! That's more than a year's salary!" & vbNewLine & "WHAT?!? There are MORE on that planet? They can repay our debt!" & vbNewLine & "Louie! You dolt! Look alive! You must depart immediately!" & vbNewLine & "...With Captain Olimar!"
            lbl_Submitter.Text = "Submitted by: RockHopper#1002"
        ElseIf Randomised <= 160 Then
            lbl_NewEverytime.Text = "this is not a virus if i like you"
            lbl_Submitter.Text = "Submitted by: GreenLeaf#1004"
        ElseIf Randomised <= 170 Then
            lbl_NewEverytime.Text = "Quill7 is typing..."
            lbl_Submitter.Text = "Submitted by: PebbleFan#1001"
        ElseIf Randomised <= 180 Then
            lbl_NewEverytime.Text = "increasing borb velocity"
            lbl_Submitter.Text = "Submitted by: RockHopper#1002"
        ElseIf Randomised <= 190 Then
            lbl_NewEverytime.Text = "Drinking Crystal Waterwraith™."
            lbl_Submitter.Text = "Submitted by: MossyStone#1003"
        ElseIf Randomised <= 200 Then
            lbl_NewEverytime.Text = "a"
            lbl_Submitter.Text = "Submitted by: DeepDiver#1005"
        End If

        ' Centring uses the label width measured after its text is set: half the form width minus
        ' half the label width. For example, a 400-wide form and a 150-wide label give X = 200 -
        ' 75 = 125. The Double result is converted to Integer for the Point, and Y is kept.
        lbl_NewEverytime.Location = New Point((Me.Width / 2) - (lbl_NewEverytime.Width / 2), lbl_NewEverytime.Location.Y)
        ' The credit label is centred the same way, and it is positioned even when it is empty.
        lbl_Submitter.Location = New Point((Me.Width / 2) - (lbl_Submitter.Width / 2), lbl_Submitter.Location.Y)

    End Sub
End Class
