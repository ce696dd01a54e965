' Shows a donation appeal and opens a payment page in Internet Explorer. The constructor fills the
' appeal label once the designer has built the controls. The numeric up-down's value feeds both
' the PayPal button caption and the amount in the PayPal URL, so the caption and the requested
' amount come from the same value. Two buttons only close the form.
Option Strict On

Public Class frmDonate
    Private gKey As String = "Thank-you. That was very cool of you to be so generous " & _
                    "as to donate to DorviVio to help support further development of " & _
                    "Guitar and Drum Trainer. Your generosity is greatly appreciated. Now... " & _
                    "Get back to your axe or instrument and ROCK~!"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        initBegging()
    End Sub
    ''' <summary>
    ''' Builds the appeal with ControlChars.NewLine breaks so the label shows paragraphs and a
    ''' numbered list. It must run after InitializeComponent, because lblBeg is created there.
    ''' </summary>
    Private Sub initBegging()
        Me.lblBeg.Text = "Guitar and Drum Trainer is free for personal use. But if " & _
            "you do use it, please consider donating a few dollars to help support further development." & _
            ControlChars.NewLine & ControlChars.NewLine & _
            "Here are a couple good reasons to help:" & ControlChars.NewLine & _
            "    1) The cheapest compareable product cost $40.00 USD" & ControlChars.NewLine & _
            "    2) Another comparable product costs $50.00 USD" & ControlChars.NewLine & _
            "    3) Guitar and Drum Trainer 2 works better than the others!" & ControlChars.NewLine & _
            "    4) Hardware products like this cost over $250.00 USD" & ControlChars.NewLine & _
            ControlChars.NewLine & _
            "Buy a sweet spot in my heart and donate a few bucks. You'll help support " & _
            "further development and have a warm fuzzy feeling at the same time :-)" & ControlChars.NewLine & ControlChars.NewLine & _
            "It takes a lot of time and money to spread the rock 'n' roll gospel, so please " & _
            "click below to help spread the music."
    End Sub

    Private Sub btnShareit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShareit.Click
        Dim url As String = "https://secure.shareit.com/shareit/checkout.html?PRODUCT[YOUR_PRODUCT_ID]=1&languageid=1&stylefrom=YOUR_PRODUCT_ID"
        ' Launches iexplore.exe with the URL as its argument instead of the default browser.
        System.Diagnostics.Process.Start("iexplore.exe", url)
    End Sub

    Private Sub btnPayPal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayPal.Click
        ' The query string is built by concatenation, with its fixed fields already URL-encoded by
        ' hand (%40, +). The amount is CStr of the decimal value, so a value of 20 yields
        ' "&amount=20".
        Dim url As String = "https://www.paypal.com/xclick/" & _
            "business=donations%40trainer.example" & _
            "&item_name=Guitar+and+Drum+Trainer+2" & _
            "&item_number=Guitar_and_Drum_Trainer_2_donation_20" & _
            "&amount=" & CStr(nudPayPal.Value) & _
            "&no_note=1" & _
            "&currency_code=USD"
        System.Diagnostics.Process.Start("iexplore.exe", url)
    End Sub

    Private Sub nudPayPal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudPayPal.ValueChanged
        ' For a value of 10, the caption reads "Click to donate $10 through PayPal".
        btnPayPal.Text = "Click to donate $" & Me.nudPayPal.Value.ToString & " through PayPal"
    End Sub

    Private Sub btnNoThanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoThanks.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the form is the only action, the same as btnNoThanks.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
