''' <summary>
''' The amount in words as the main form writes it: typing into TxtMontant fills TxtMontantLetter
''' from EnTexte, in "Chiffres" mode (mnt_ltr empty: words for the dinars, millimes in figures)
''' and in "Lettres" mode (mnt_ltr set: all in words).
''' </summary>
Public Class AmountWordsTests

    <Theory>
    <InlineData("", "21", "VINGT ET UN DINARS")>
    <InlineData("", "71.5", "SOIXANTE ET ONZE DINARS 500 MILLIMES")>
    <InlineData("", "80", "QUATRE-VINGTS DINARS")>
    <InlineData("", "81.001", "QUATRE-VINGT-UN DINARS 001 MILLIME")>
    <InlineData("", "200", "DEUX CENTS DINARS")>
    <InlineData("", "1250.75", "MILLE DEUX CENT CINQUANTE DINARS 750 MILLIMES")>
    <InlineData("", "2000000", "DEUX MILLIONS DE DINARS")>
    <InlineData("mnt_ltr", "0", "ZÉRO DINAR")>
    <InlineData("mnt_ltr", "0.5", "CINQ CENTS MILLIMES")>
    <InlineData("mnt_ltr", "1000", "MILLE DINARS")>
    <InlineData("mnt_ltr", "201.001", "DEUX CENT UN DINARS ET UN MILLIME")>
    <InlineData("mnt_ltr", "1250.75", "MILLE DEUX CENT CINQUANTE DINARS ET SEPT CENT CINQUANTE MILLIMES")>
    <InlineData("mnt_ltr", "3280091.21", "TROIS MILLIONS DEUX CENT QUATRE-VINGT MILLE QUATRE-VINGT-ONZE DINARS ET DEUX CENT DIX MILLIMES")>
    Public Sub Typed_amount_is_written_in_words(ByVal mode As String, ByVal typed As String, ByVal expected As String)
        Dim words As String = Nothing
        TestSupport.OnUi(
            Sub()
                Dim settings = PrintBill.My.MySettings.Default
                Dim saved As String = settings.mnt_ltr
                Try
                    settings.mnt_ltr = mode
                    ' FrmPrintBill's Load sets the separator from the culture; the form is not loaded here.
                    ClassCon.Sep = ","
                    Dim f = PrintBill.My.MyProject.Forms.FrmPrintBill
                    ' A different text first, so that TextChanged runs even if the box already
                    ' held this amount (no amount above is "9").
                    f.TxtMontant.Text = "9"
                    f.TxtMontant.Text = typed
                    words = f.TxtMontantLetter.Text
                Finally
                    settings.mnt_ltr = saved
                End Try
            End Sub)
        Assert.Equal(expected, words)
    End Sub

End Class
