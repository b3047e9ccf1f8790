''' <summary>
''' The licence key check, against the stand-in licence server that holds no keys.
''' </summary>
Public Class LicenceTests

    ''' <summary>
    ''' StartAccepted writes Empty to this file, so Empty means that no key has been accepted.
    ''' </summary>
    Shared Function KeyText() As String
        Return File.ReadAllText(Files & "SaveFiles/LicenseAgreement/Crypt.txt")
    End Function

    <Fact>
    Public Sub RegisteringAKeyIsRefusedAndNothingIsUnlocked()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   ' The packet is deleted first, so the check below shows that a refused key does
                   ' not produce it again.
                   File.Delete(Files & "Final_Document.pdf")
                   Instance.CurrentPage = "Page14"
                   ' Next from Page14 goes to Page15, where the key entry panel shows.
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page15", Instance.CurrentPage)
                   Assert.True(main.KeyCheck.Visible)

                   main.KeyString.Text = "ABCD-1234-EFGH"
                   Ui.Answer("OK")
                   Ui.Click(main.KeyRegBtn)
                   ' A refused key unlocks nothing: the stored key, the packet, the journey flag
                   ' and the journey startup form stay as they were, and the wizard stays open.
                   Assert.Contains("Sorry could not find this key!", Ui.Last)
                   Assert.Equal("Empty", KeyText())
                   Assert.False(File.Exists(Files & "Final_Document.pdf"))
                   Assert.Equal("No", File.ReadAllText(Files & "JourneyComplete/JourneyCheck.txt"))
                   Assert.Null(Ui.Open(Of MortgageReduction2012.FormStartup)())
                   Assert.True(main.Visible)

                   Dim browser = Ui.Browser()
                   ' Buy should open the purchase page, and the wait allows it up to 5000 ms to
                   ' appear.
                   Ui.Click(main.Button1)
                   Assert.True(Ui.Until(Function() File.ReadAllText(browser).Contains("e-junkie.com/ecom/gb.php"), 5000), "Buy opens the purchase page")
               End Sub)
    End Sub

    <Fact>
    Public Sub AStoredKeyIsRefusedOnTheLastPage()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   ' A key already stored is checked again when Next leaves Page14.
                   File.WriteAllText(Files & "SaveFiles/LicenseAgreement/Crypt.txt", "ABCD-1234-EFGH")
                   Instance.CurrentPage = "Page14"
                   Ui.Answer("OK")
                   Ui.Click(main.NextBtn)
                   ' Once the key is refused, the wizard stays on Page14 and the stored text is
                   ' kept.
                   Assert.Contains("Sorry there was an issue processing your request please try again!1", Ui.Last)
                   Assert.Equal("Page14", Instance.CurrentPage)
                   Assert.Equal("ABCD-1234-EFGH", KeyText())
                   Assert.Null(Ui.Open(Of MortgageReduction2012.FormStartup)())
               End Sub)
    End Sub

End Class
