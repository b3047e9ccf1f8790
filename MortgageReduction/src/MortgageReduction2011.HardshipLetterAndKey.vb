Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both save buttons go through the single SaveMe routine, so any change to saving only has to
    ''' be made there.
    ''' </summary>
    Private Sub SaveBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveBtn.Click, Savebtn2.Click
        SaveMe()
    End Sub

    Private Sub OfferAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OfferAmount.Enter
        ' The text is remembered on entry so the Leave handler can put it back if the user types
        ' something that is not a number. PreviousValue is shared with the auto insurance fields,
        ' and each field overwrites it on Enter.
        PreviousValue = OfferAmount.Text
    End Sub
    Private Sub OfferAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OfferAmount.Leave
        ' Numeric input is reformatted as currency. Anything else is replaced by the value
        ' captured on Enter, also reformatted. For example, typing "abc" over "1200" restores
        ' FormatCurrency("1200"), which shows as "$1,200.00" under US regional settings. The exact
        ' output follows the current culture.
        If IsNumeric(OfferAmount.Text) = True Then OfferAmount.Text = FormatCurrency(OfferAmount.Text) Else OfferAmount.Text = FormatCurrency(PreviousValue)
    End Sub
    Private Sub OfferDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OfferDate.Enter
        ' The date tip image is shown only while the offer date field has focus; the Leave handler
        ' hides it again.
        TipBox1.Visible = True
        TipBox1.BackgroundImage = My.Resources.Date_Tips_FillOut
    End Sub

    Private Sub OfferDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OfferDate.Leave
        TipBox1.Visible = False
    End Sub


    ''' <summary>
    ''' Moves the hardship letter one step forward through the HardshipPage sequence Opening,
    ''' Reason, Improve, Help. Each step copies the text box into the User field of the step being
    ''' left, then loads the next step's saved text. Because of this, going forward and back keeps
    ''' every answer. From Help the form leaves the hardship pages for Page14.
    ''' </summary>
    Private Sub HardshipNxtClk()


        ' The tip box is reset to a regular font and emptied before the new tip text is written,
        ' so styling from the previous step does not carry over.
        HardshipTipBox.Font = New Font("Segoe Print", 11, FontStyle.Regular)
        HardshipTipBox.Clear()
        HardshipTipBox.SelectAll()


        ' Only the label's Y position is fixed at 332. Each case picks its own X so labels of
        ' different lengths land where that step wants them: 147 for the short hardship label, 36
        ' for the longest label.
        Dim ptStart As New Point
        ptStart.Y = 332

        Dim KeyWords3 As List(Of String)
        Dim keywords2 As List(Of String)
        Dim KeyWords As List(Of String)
        Dim KeyWords5 As List(Of String)
        Dim KeyWords6 As List(Of String)

        ' HardshipPage names the step currently on screen, so the case that runs is the step being
        ' left, not the one being opened.
        Select Case HardshipPage
            Case "Opening"

                Hardshiplbl.Visible = True
                Harshiptxt.Visible = True
                ptStart.X = 147

                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain your financial hardship"
                ' The current text must be saved before the text box is overwritten with
                ' User.Reason. Swapping these two lines would lose what the user typed for the
                ' Opening step.
                User.Opening = Harshiptxt.Text

                HardshipPage = "Reason"
                Harshiptxt.Text = User.Reason


                ' The hardship step allows 417 characters, while HardshipBckClk sets 283 for the
                ' Opening step. The Reason and Improve cases do not change MaxLength, so 417 stays
                ' in force for the later steps. MaxLength only limits typing; text loaded from
                ' User is not cut short.
                Harshiptxt.MaxLength = 417


                ' Each phrase added to the lists below appears word for word in this tip text.
                ' Changing the wording here without changing the lists leaves them out of step.
                HardshipTipBox.Text = "Explaining your financial hardship: " & vbNewLine & "Having a financial hardship is one of the most important pre-requisites required to get a loan modification. When writing this part make sure you are specific providing dates and bullet point details of how this hardship has changed your income. Try to keep everything to 1 sentence explanation. Your lender only cares about the facts. " & vbNewLine & vbNewLine & "Format tutorial: " & vbNewLine & vbNewLine & "(1) In each hardship make sure you include the date and hardship in one sentence. " & vbNewLine & "Example-('On July 4th 2010 my husband got his hours permanently cut from his job.')" & vbNewLine & vbNewLine & "(2) After the hardship explain how financial this hardship has effected you. " & vbNewLine & "Example-('Since July of last year we have been brining in $350 less a month')" & vbNewLine & vbNewLine & "Here is an example of how yours should look: " & vbNewLine & vbNewLine & "Example-('On July 4th 2010 my husband got his hours permanently cut from his job. Since July of last year we have been brining in $350 less a month.')" & vbNewLine & vbNewLine & "If you have more then one hardship that has happened to you make sure you include them. Just keep to the format. Remember a hardship is anything that has caused you any financial difficulties. Such as medical bills, illness, divorce, death of spouse, job loss etc."

                ' These heading phrases are passed to Appendtxt together with the bold style.
                KeyWords = New List(Of String)
                KeyWords.Add("Explaining your financial hardship: ")

                KeyWords.Add("(1)")

                KeyWords.Add("(2)")
                KeyWords.Add("Here is an example of how yours should look: ")

                KeyWords.Add("Format tutorial: ")



                ' The closing paragraph is kept in its own list so it can be given a different
                ' style from the headings.
                keywords2 = New List(Of String)
                keywords2.Add("If you have more then one hardship that has happened to you make sure you include them. Just keep to the format. Remember a hardship is anything that has caused you any financial difficulties. Such as medical bills, illness, divorce, death of spouse, job loss etc.")


                ' Bold headings are applied first and the italic closing paragraph second. Both
                ' lists are passed along with their style.
                Appendtxt(KeyWords, FontStyle.Bold)
                Appendtxt(keywords2, FontStyle.Italic)

                'Reason
            Case "Reason"
                ' X is 36 because this step's label is the longest of the four.
                ptStart.X = 36
                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain what you have been doing to try to improve your situation"
                ' Saves the hardship explanation, then loads any earlier answer for the Improve
                ' step.
                User.Reason = Harshiptxt.Text

                HardshipPage = "Improve"
                Harshiptxt.Text = User.Improve

                ' The same tip text appears again in the Help case of HardshipBckClk, and the bold
                ' and italic phrases below match substrings of it.
                HardshipTipBox.Text = "Explain what you have been trying to do to improve your situation " & vbNewLine & vbNewLine & "Showing to your lender that you have been trying to improve your situation shows them you are serious about keeping your home. Your goal here is very simple and that is to show you haven’t been just siting at home doing nothing. All  you need is 1 sentence saying what you have  done since your hardship to improve your situation. Then explain the results of that action. Follow the same format if you have done more then just 1 action. Be detailed your lender loves to see numbers and examples. " & vbNewLine & vbNewLine & "(1)Job loss: " & vbNewLine & "Example-(I have applied to 23 jobs since my job loss. Unfortunately I have only received 3 interviews and was not selected in all 3 cases for the job. As a result I had to take a job not in my field making 25% less then I was previously.) " & vbNewLine & vbNewLine & "(2)Reduction in hours: " & vbNewLine & "Example- We have been looking for part time work. However, the only part time jobs we have found available will conflict with our current jobs. " & vbNewLine & vbNewLine & "(3)Illness: " & vbNewLine & "Example- My wife has been doing all that the doctors required. She has been getting better but she still has not been able to return to work. Once she is able to work she will only be able to work part time. " & vbNewLine & vbNewLine & "Please note for things such as ARM adjustment or unexpected medical bills. Your lender will understand that there is not much you could do to increase income in those cases. Since you might already be working 60+ hours a week and have the same income. However, new fixed bills got added to your liabilities. "

                KeyWords5 = New List(Of String)
                KeyWords5.Add("Explain what you have been trying to do to improve your situation ")
                KeyWords5.Add("(1)Job loss: ")
                KeyWords5.Add("(2)Reduction in hours: ")
                KeyWords5.Add("(3)Illness: ")

                KeyWords6 = New List(Of String)
                KeyWords6.Add("Please note for things such as ARM adjustment or unexpected medical bills. Your lender will understand that there is not much you could do to increase income in those cases. Since you might already be working 60+ hours a week and have the same income. However, new fixed bills got added to your liabilities. ")

                Appendtxt(KeyWords5, FontStyle.Bold)
                Appendtxt(KeyWords6, FontStyle.Italic)
                'improve
            Case "Improve"
                ' X is 91 for this label, which sits between the other two lengths.
                ptStart.X = 91
                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain how a loan modification would help you"
                ' Saves the Improve answer before the text box is reloaded with the Help answer.
                User.Improve = Harshiptxt.Text

                HardshipPage = "Help"
                Harshiptxt.Text = User.Help

                HardshipTipBox.Text = "Explain how a loan modification will help you " & vbNewLine & vbNewLine & "Here you just can put however you feel a modification would help you. " & vbNewLine & vbNewLine & "Example: " & vbNewLine & "A modification would help us to have income to be able to pay all our other bills. Also, it will give us the ability to keep our home and make the new payments on time."


                ' Only the title and the "Example: " heading are styled in this step; nothing is
                ' set in italic.
                KeyWords3 = New List(Of String)
                KeyWords3.Add("Explain how a loan modification will help you ")
                KeyWords3.Add("Example: ")


                Appendtxt(KeyWords3, FontStyle.Bold)
                'help
            Case "Help"
                ' This is the last hardship step: the Help answer is saved and the form moves on
                ' to Page14. HardshipPage stays "Help", so a later HardshipBckClk starts from its
                ' Help case and returns to the Improve step.
                User.Help = Harshiptxt.Text
                HardshipPage = "Help"
                CurrentPage = "Page14"
                Page13.Visible = False
                Page14.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                ' The checklist video path is built from the application's startup folder plus a
                ' fixed WMA subfolder.
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\11DocumentChecklist.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarForward()
        End Select

        ' Runs after every case so the counter shows the newly loaded text against the current
        ' limit.
        Charcounter()


    End Sub
    ''' <summary>
    ''' Shows the current text length against the text box limit. For example, 120 characters with
    ''' MaxLength 417 gives "120 / 417". It runs on every key release and after each step change.
    ''' </summary>
    Sub Charcounter()
        Dim totalchars As Integer
        Dim characterCounter As Integer

        characterCounter = Harshiptxt.Text.Length

        totalchars = Harshiptxt.MaxLength

        Charlbl.Text = characterCounter & " / " & totalchars
    End Sub

    ''' <summary>
    ''' Moves the hardship letter one step back; it mirrors HardshipNxtClk. Each case saves the
    ''' current text into its own User field and loads the previous step's answer. From Opening
    ''' there is no earlier hardship step, so the form returns to its intro state.
    ''' </summary>
    Private Sub HardshipBckClk()


        ' Same reset as in HardshipNxtClk, so the Appendtxt styling of the new tip starts from
        ' plain text.
        HardshipTipBox.Font = New Font("Segoe Print", 11, FontStyle.Regular)
        HardshipTipBox.Clear()
        HardshipTipBox.SelectAll()

        Dim ptStart As New Point
        ptStart.Y = 332

        Dim keywords2 As List(Of String)
        Dim keywords3 As List(Of String)
        Dim KeyWords4 As List(Of String)
        Dim KeyWords As List(Of String)


        Select Case HardshipPage
            Case "Opening"
                ' From the Opening step, the intro video plays again, the question is shown, and
                ' the text box and label are hidden. Nothing is copied into User here; the Opening
                ' text is stored only when HardshipNxtClk leaves this step.
                Hardshiplbl.Text = "Explain why you want to keep your home"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\10HardshipLetter.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True


                ' No phrases are styled in this branch, so the intro tip stays entirely in the
                ' regular font.
                HardshipTipBox.Text = "The hardship letter is an explanation of the hardship that has caused you to fall behind on your mortgage. Examples of a quality hardship letter may include, but are not limited to: " & vbNewLine & vbNewLine & "·" & vbTab & "Reduction in household income " & vbNewLine & "·" & vbTab & "Loss of job/income " & vbNewLine & "·" & vbTab & "Illness " & vbNewLine & "·" & vbTab & "Medical bills" & vbNewLine & "·" & vbTab & "Short term or permanent disability" & vbNewLine & "·" & vbTab & "Job Relocation" & vbNewLine & "·" & vbTab & "Military duty" & vbNewLine & "·" & vbTab & "Death of spouse or co-borrower" & vbNewLine & "·" & vbTab & "Marital Separation" & vbNewLine & "·" & vbTab & "Divorce" & vbNewLine & "·" & vbTab & "Damage to property (natural or unnatural disaster)" & vbNewLine & "·" & vbTab & "Adjustable rate mortgage reset" & vbNewLine & "·" & vbTab & "Other (please specify)" & vbNewLine & vbNewLine & vbNewLine & vbNewLine & "When writing a hardship letter you do not want to send your lender a two page explanation of why you have fallen behind on your payments. The goal is to quickly explain your hardship to your lender using bullet point details and dates. It is also helpful if you have any supporting documents that show your hardship."

                HardshipPage = "Opening"
                CurrentPage = "Page13"
                HardshipQuestion.Visible = True
                ' Restores the 283-character limit of the Opening step in case the user had
                ' reached the later steps, where the limit is 417.
                Harshiptxt.MaxLength = 283
                Harshiptxt.Visible = False : Hardshiplbl.Visible = False
                'Reason
            Case "Reason"

                ' X is 115 for the Opening label. The label is moved here because the forward path
                ' left it at another step's position.
                ptStart.X = 115
                Hardshiplbl.Location = ptStart
                ' The current text is saved before it is overwritten, the same order as in
                ' HardshipNxtClk.
                User.Reason = Harshiptxt.Text
                Harshiptxt.Text = User.Opening

                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain why you want to keep your home"

                HardshipPage = "Opening"
                ' Back on Opening the limit drops to 283; HardshipNxtClk raises it to 417 again
                ' when leaving this step.
                Harshiptxt.MaxLength = 283

                HardshipTipBox.Text = "Explaining why you want to keep your home: " & vbNewLine & "Your goal in this area is to help your lender see why you want to keep this home. Aside from just the obvious which is to have a place to live. However, you want them to see you are emotionally attached to this home and actually want to stay here long term. The way you will do this is very simply by providing 1 power statements. A power statement is just  one sentence stating why you are attached. Then another sentence or two elaborating on it.  Some examples of a power statement for this area would be " & vbNewLine & vbNewLine & "(1) Talking about milestone you have done: " & vbNewLine & "Example-('I have been living in this home for the last 4 years.This is my first home I have ever had. This home to me symbolizes 13 years of saving and hard work to achieve a dream.')" & vbNewLine & vbNewLine & "(2) Talking about your kids: " & vbNewLine & "Example-('We have been living in this home for the last 10 years. Our kids ages 9 and 13 are just like us are very emotionally attached to this home. This is the only place they know and we would not want them to have to deal with the trauma of moving and changing schools.')" & vbNewLine & vbNewLine & "(3) Talking about your community: " & vbNewLine & "Example-('We have been living in this home for the last 7 years. We have forged a close bond with all our neighbors who we consider our best friends. We love the area and the sense of community and warmth this area we live in brings to us')"

                Charcounter()

                ' Bold headings for the Opening tip; this step has no italic paragraph.
                keywords2 = New List(Of String)
                keywords2.Add("Explaining why you want to keep your home: ")

                keywords2.Add("(1) Talking about milestone you have done: ")

                keywords2.Add("(2) Talking about your kids: ")
                keywords2.Add("(3) Talking about your community: ")


                Appendtxt(keywords2, FontStyle.Bold)
                'improve
            Case "Improve"

                ' X is 147, matching the forward path, so the hardship label lands in the same
                ' place from either direction.
                ptStart.X = 147
                User.Improve = Harshiptxt.Text
                Harshiptxt.Text = User.Reason

                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain your financial hardship"
                HardshipPage = "Reason"

                ' This text and the styled phrases below duplicate the Opening case of
                ' HardshipNxtClk; both copies need to be edited together.
                HardshipTipBox.Text = "Explaining your financial hardship: " & vbNewLine & "Having a financial hardship is one of the most important pre-requisites required to get a loan modification. When writing this part make sure you are specific providing dates and bullet point details of how this hardship has changed your income. Try to keep everything to 1 sentence explanation. Your lender only cares about the facts. " & vbNewLine & vbNewLine & "Format tutorial: " & vbNewLine & vbNewLine & "(1) In each hardship make sure you include the date and hardship in one sentence. " & vbNewLine & "Example-('On July 4th 2010 my husband got his hours permanently cut from his job.')" & vbNewLine & vbNewLine & "(2) After the hardship explain how financial this hardship has effected you. " & vbNewLine & "Example-('Since July of last year we have been brining in $350 less a month')" & vbNewLine & vbNewLine & "Here is an example of how yours should look: " & vbNewLine & vbNewLine & "Example-('On July 4th 2010 my husband got his hours permanently cut from his job. Since July of last year we have been brining in $350 less a month.')" & vbNewLine & vbNewLine & "If you have more then one hardship that has happened to you make sure you include them. Just keep to the format. Remember a hardship is anything that has caused you any financial difficulties. Such as medical bills, illness, divorce, death of spouse, job loss etc."

                keywords3 = New List(Of String)
                keywords3.Add("Explaining your financial hardship: ")

                keywords3.Add("(1)")

                keywords3.Add("(2)")
                keywords3.Add("Here is an example of how yours should look: ")

                keywords3.Add("Format tutorial: ")


                keywords2 = New List(Of String)
                keywords2.Add("If you have more then one hardship that has happened to you make sure you include them. Just keep to the format. Remember a hardship is anything that has caused you any financial difficulties. Such as medical bills, illness, divorce, death of spouse, job loss etc.")

                Appendtxt(keywords3, FontStyle.Bold)
                Appendtxt(keywords2, FontStyle.Italic)
                'help
            Case "Help"
                ' X is 36, the same position the forward path uses for the Improve label.
                ptStart.X = 36
                User.Help = Harshiptxt.Text
                Harshiptxt.Text = User.Improve

                Hardshiplbl.Location = ptStart
                Hardshiplbl.Text = "Explain what you have been doing to try to improve your situation"
                HardshipPage = "Improve"

                HardshipTipBox.Text = "Explain what you have been trying to do to improve your situation " & vbNewLine & vbNewLine & "Showing to your lender that you have been trying to do improve your situation shows them you are serious about keeping your home. Your goal here is very simple and that is to show you haven’t been just siting at home doing nothing. All  you need is 1 sentence saying what you have  done since your hardship to improve your situation. Then explain the results of that action. Follow the same format if you have done more then just 1 action. Be detailed your lender loves to see numbers and examples. " & vbNewLine & vbNewLine & "(1)Job loss: " & vbNewLine & "Example-(I have applied to 23 jobs since my job loss. Unfortunately I have only received 3 interviews and was not selected in all 3 cases for the job. As a result I had to take a job not in my field making 25% less then I was previously.) " & vbNewLine & vbNewLine & "(2)Reduction in hours: " & vbNewLine & "Example- We have been looking for part time work. However, the only part time jobs we have found available will conflict with our current jobs. " & vbNewLine & vbNewLine & "(3)Illness: " & vbNewLine & "Example- My wife has been doing all that the doctors required. She has been getting better but she still has not been able to return to work. Once she is able to work she will only be able to work part time. " & vbNewLine & vbNewLine & "Please note for things such as ARM adjustment or unexpected medical bills. Your lender will understand that there is not much you could do to increase income in those cases. Since you might already be working 60+ hours a week and have the same income. However, new fixed bills got added to your liabilities. "


                ' The headings and the italic note match substrings of the tip text above, as in
                ' the forward path.
                KeyWords = New List(Of String)
                KeyWords.Add("Explain what you have been trying to do to improve your situation ")
                KeyWords.Add("(1)Job loss: ")
                KeyWords.Add("(2)Reduction in hours: ")
                KeyWords.Add("(3)Illness: ")

                KeyWords4 = New List(Of String)
                KeyWords4.Add("Please note for things such as ARM adjustment or unexpected medical bills. Your lender will understand that there is not much you could do to increase income in those cases. Since you might already be working 60+ hours a week and have the same income. However, new fixed bills got added to your liabilities. ")

                Appendtxt(KeyWords, FontStyle.Bold)
                Appendtxt(KeyWords4, FontStyle.Italic)

        End Select
        ' Updates the counter for the text just loaded; the Reason case has already called it
        ' once, which does no harm.
        Charcounter()

    End Sub

    Private Sub AutoInstxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoInstxt.Enter
        ' Captures the value before editing so the Leave handler can restore it.
        PreviousValue = AutoInstxt.Text
    End Sub
    Private Sub AutoInstxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoInstxt.Leave
        If sender.Equals(AutoInstxt) Then
            ' Same rule as the offer amount: numeric input is shown as currency, and anything else
            ' reverts to the value captured on Enter.
            If IsNumeric(AutoInstxt.Text) = True Then AutoInstxt.Text = FormatCurrency(AutoInstxt.Text) Else AutoInstxt.Text = FormatCurrency(PreviousValue)
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            ' User.AutoInsurance receives the formatted currency string, not a number. This field
            ' and Finalautoins both write it, so whichever field lost focus last decides the
            ' stored value.
            User.AutoInsurance = AutoInstxt.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared financial tip panel with auto insurance advice while the field has focus;
    ''' the Leave handler hides it.
    ''' </summary>
    Private Sub Finalautoins_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Finalautoins.Enter
        PreviousValue = Finalautoins.Text
        FinancialTipBox.Visible = True
        Tiptxt2.Visible = True
        Tiptxt2.Text = "Auto Insurance: " & vbNewLine & "- Review your insurance annually, with your agent, and ask if you are eligible for any discounts." & vbNewLine & "- Drive safely. Many insurance companies give safe driver discounts." & vbNewLine & "- Shop around. Compare different companies' rates for the same insurance." & vbNewLine & "- Look into bundling your insurance policies. Some companies offer discounts if you have more than one insurance policy with them."
        Tiptxt2.ScrollBars = ScrollBars.Vertical

    End Sub
    Private Sub Finalautoins_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Finalautoins.Leave
        If sender.Equals(Finalautoins) Then
            If IsNumeric(Finalautoins.Text) = True Then Finalautoins.Text = FormatCurrency(Finalautoins.Text) Else Finalautoins.Text = FormatCurrency(PreviousValue)
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            ' Writes the same User.AutoInsurance value as AutoInstxt.
            User.AutoInsurance = Finalautoins.Text
        End If

        ' CashFlow sits outside the sender check, so it runs on every Leave of this field after
        ' the value has been stored.
        CashFlow()

    End Sub
    Private Sub Harshiptxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Harshiptxt.KeyUp
        ' The counter is refreshed only on key release, so it tracks typing in the hardship text
        ' box.
        Charcounter()
    End Sub
    ''' <summary>
    ''' Checks the key typed into KeyString against the RegKey table. The first column of a match
    ''' goes into Checker and the second into ReadRegKey2. A second column of "0" plus an exact
    ''' match enables the key, records it locally, builds the documents, saves and closes the form.
    ''' Keys that are not found, or are already marked used, only produce a message.
    ''' </summary>
    Sub Verify()


        Dim sqlComm As New System.Data.SqlClient.SqlCommand
        ' sqlconn is a shared field. It stays open after the reader closes because the UPDATE
        ' below reuses it.
        sqlconn.ConnectionString = serverstring
        sqlconn.Open()

        Dim reader As System.Data.SqlClient.SqlDataReader

        Dim selectCommand As String

        Dim Checker As String = "182jbnf903ksl23ojh09uf"
        ' ReadRegKey2 starts at "1", so the enable branch runs only if a row read from the table
        ' supplies "0".
        Dim ReadRegKey2 As String = "1"
        selectCommand = "SELECT * FROM RegKey where RegKeyVal = @RegKeyVal"

        sqlComm = New System.Data.SqlClient.SqlCommand(selectCommand, sqlconn)
        ' The trimmed key is passed as a parameter rather than joined into the SQL text.
        sqlComm.Parameters.AddWithValue("@RegKeyVal", KeyString.Text.Trim)

        Try
            reader = sqlComm.ExecuteReader
            If reader.HasRows Then
                ' If several rows match, the values from the last row read are the ones kept.
                While reader.Read
                    Checker = CStr(reader(0))
                    ReadRegKey2 = CStr(reader(1))
                End While

            Else
                ' The reader and connection are closed here because Exit Sub skips the final Close
                ' at the end of the method.
                MsgBox("Sorry could not find this key!", , "Error")
                reader.Close()
                sqlconn.Close()
                Exit Sub
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox("Sorry there was an issue processing your request please try again!", , "Error")
            sqlconn.Close()
        End Try

        ' A "0" in the second column marks a key that has not been used yet; any other value leads
        ' to the "already being used" message.
        If ReadRegKey2 = "0" Then


            ' The trimmed input must also equal the stored value from the first column.
            If KeyString.Text.Trim = Checker Then
                Dim keyEnabled As Boolean = False
                Try
                    selectCommand = "UPDATE [regkeytest].[dbo].[RegKey] SET [Enabled] = 1 where RegKeyVal = @RegKeyVal"
                    sqlComm = New System.Data.SqlClient.SqlCommand(selectCommand, sqlconn)
                    ' The UPDATE is keyed on the stored value read from the table, not on the raw
                    ' text box contents.
                    sqlComm.Parameters.AddWithValue("@RegKeyVal", Checker)
                    sqlComm.ExecuteNonQuery()
                    ' keyEnabled becomes True only after ExecuteNonQuery returns. A failed update
                    ' therefore skips writing the key file and all the completion steps.
                    keyEnabled = True

                Catch ex As Exception
                    MsgBox("Sorry there was an issue processing your request please try again!", , "Error")
                    sqlconn.Close()

                End Try
                If keyEnabled Then
                    ' The key is written to Crypt.txt under the user's Documents folder, and the
                    ' False argument overwrites any earlier contents.
                    My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement\Crypt.txt", Checker, False)
                    CurrentPage = "Page15"
                    Dim Cong As MsgBoxResult = MsgBox("Congratulations on completing this step of your journey. A pdf will appear with your documents you filled out. This system will then close and our Journey system application will appear. Which will help you the next step of the modification process.", MsgBoxStyle.OkOnly, "Congratulations")


                    ' The three PDF transfers run in this order, followed by StringMerger, all
                    ' before the other window is started.
                    Dim FlyingComet As New PDFassist
                    FlyingComet.RMApdfTRANSFER()
                    FlyingComet.FinancialWorkSheetTransfer()
                    FlyingComet.HardShipTransfer()

                    Call StringMerger()


                    Dim Journeycheck As String
                    Journeycheck = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyRunning.txt")

                    ' The other window is opened only when the marker file does not contain
                    ' exactly "Running".
                    If Not Journeycheck = "Running" Then
                        Dim testing As New MortgageReduction2012.FormStartup
                        testing.Show()

                    End If

                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    Dim media As WMPLib.IWMPMedia = AxWindowsMediaPlayer1.newMedia("")
                    AxWindowsMediaPlayer1.currentMedia = media
                    AxWindowsMediaPlayer1.stretchToFit = True
                    ' Overwrites JourneyCheck.txt with "Yes" after the documents have been
                    ' produced.
                    My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyCheck.txt", "Yes", False)


                    SaveMe()
                    ' Saving happens first, and Exiting is already True by the time Me.Close runs
                    ' the form's closing code.
                    Exiting = True


                    Me.Close()
                End If
            Else
                ' The stored key did not match the trimmed input, so nothing is enabled.
                MsgBox("Sorry We Can't Find That Key!", , "Error")

            End If

        Else
            MsgBox("Sorry that key is already being used by someone else!", , "Error")

        End If


        ' This final Close is reached on every path except the early exit for a missing key, which
        ' closes the connection itself.
        sqlconn.Close()
    End Sub

    Private Sub KeyRegBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyRegBtn.Click
        ' Pressing KeyRegBtn runs the whole registration check.
        Verify()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The purchase page is opened in the default browser.
        Dim page As String = "https://www.e-junkie.com/ecom/gb.php?i=ITEM_ID&c=single&cl=CLIENT_ID"
        Try
            ' Only a Win32Exception leads to the second attempt; any other exception, or a failure
            ' of the fallback call, is not caught here.
            System.Diagnostics.Process.Start(page)
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono on Linux no longer hands a web page to the browser itself; xdg-open does.
            System.Diagnostics.Process.Start("xdg-open", page)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Navigation for this button is handed entirely to BackPageHandler.
        BackPageHandler()
    End Sub

End Class
