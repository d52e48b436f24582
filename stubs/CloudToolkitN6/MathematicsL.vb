' Stands in for the module CloudToolkitN6.MathematicsL of the CloudToolkitN6.dll control library,
' which is not available here: the amount-in-words routine EnTexte and the two variables the
' callers reset. Written from its callers: FrmPrintBill.Print.vb (Envoyer), FrmPrintBill.Series.vb
' (Envoyer_Multi_Bill) and FrmMntMultiBill.vb (Envoyer).

Namespace Global.CloudToolkitN6

    Public Module MathematicsL

        ' FrmMntMultiBill resets both before each EnTexte call. This EnTexte keeps no state between
        ' calls, so it never reads them.
        Public EnTrois As Integer
        Public ActivSub As Boolean

        Private ReadOnly Units() As String = {"ZÉRO", "UN", "DEUX", "TROIS", "QUATRE", "CINQ", "SIX", "SEPT", "HUIT", "NEUF",
                                               "DIX", "ONZE", "DOUZE", "TREIZE", "QUATORZE", "QUINZE", "SEIZE", "DIX-SEPT", "DIX-HUIT", "DIX-NEUF"}
        Private ReadOnly Tens() As String = {"", "", "VINGT", "TRENTE", "QUARANTE", "CINQUANTE", "SOIXANTE", "SOIXANTE", "QUATRE-VINGT", "QUATRE-VINGT"}

        ''' <summary>
        ''' Spells an amount in French capitals followed by the currency: the whole part in dinars,
        ''' then the first three digits of the fraction in millimes, e.g. 1250,75 gives
        ''' "MILLE DEUX CENT CINQUANTE DINARS ET SEPT CENT CINQUANTE MILLIMES". An amount under one
        ''' dinar gives the millimes alone; zero gives "ZÉRO DINAR".
        ''' </summary>
        ''' <param name="montant">A number of zero or more, or a String holding one in the current
        ''' culture. An empty String (FrmMntMultiBill's cleared amount box) gives an empty result.</param>
        ''' <param name="Py">Always 0 in the callers; nothing shows its meaning, so it is ignored.</param>
        ''' <param name="Monnaie">Always 2 (dinars and millimes) in the callers; it is the only currency
        ''' spelled, so it is ignored.</param>
        ''' <param name="DCI">Always 1 in the callers; nothing shows its meaning, so it is ignored.</param>
        Public Function EnTexte(montant As Object, Py As Integer, Monnaie As Integer, DCI As Integer) As String
            If TypeOf montant Is String AndAlso Not IsNumeric(montant) Then Return ""
            Dim value As Decimal = CDec(montant)
            Dim dinars As Decimal = Decimal.Truncate(value)
            Dim millimes As Integer = CInt(Decimal.Truncate((value - dinars) * 1000))

            Dim words As String = ""
            If dinars > 0 OrElse millimes = 0 Then
                words = Spell(dinars) & If(dinars <= 1, " DINAR", " DINARS")
                ' A whole number of millions takes "DE": UN MILLION DE DINARS.
                If dinars >= 1000000D AndAlso dinars Mod 1000000D = 0 Then words = words.Replace(" DINAR", " DE DINAR")
            End If
            If millimes > 0 Then
                If words <> "" Then words &= " ET "
                words &= Spell(millimes) & If(millimes = 1, " MILLIME", " MILLIMES")
            End If
            Return words
        End Function

        ''' <summary>Spells a whole number up to 999 999 999 999.</summary>
        Private Function Spell(n As Decimal) As String
            If n = 0 Then Return Units(0)
            Dim parts As New List(Of String)
            Dim milliards As Integer = CInt(Decimal.Truncate(n / 1000000000D))
            Dim millions As Integer = CInt(Decimal.Truncate(n / 1000000D) Mod 1000)
            Dim milliers As Integer = CInt(Decimal.Truncate(n / 1000D) Mod 1000)
            Dim rest As Integer = CInt(n Mod 1000)
            If milliards > 0 Then parts.Add(Hundreds(milliards, False) & If(milliards = 1, " MILLIARD", " MILLIARDS"))
            If millions > 0 Then parts.Add(Hundreds(millions, False) & If(millions = 1, " MILLION", " MILLIONS"))
            ' Mille is invariable and takes no "UN" before it; "CENTS" and "QUATRE-VINGTS" lose
            ' their S before it (DEUX CENT MILLE).
            If milliers = 1 Then
                parts.Add("MILLE")
            ElseIf milliers > 1 Then
                parts.Add(Hundreds(milliers, True) & " MILLE")
            End If
            If rest > 0 Then parts.Add(Hundreds(rest, False))
            Return String.Join(" ", parts)
        End Function

        ''' <summary>Spells 1 to 999. beforeMille drops the plural S of CENTS and QUATRE-VINGTS.</summary>
        Private Function Hundreds(n As Integer, beforeMille As Boolean) As String
            Dim c As Integer = n \ 100
            Dim r As Integer = n Mod 100
            Dim s As String = ""
            If c > 0 Then
                s = If(c = 1, "CENT", Units(c) & " CENT")
                If c > 1 AndAlso r = 0 AndAlso Not beforeMille Then s &= "S"
            End If
            If r > 0 Then
                If s <> "" Then s &= " "
                s &= BelowHundred(r, beforeMille)
            End If
            Return s
        End Function

        Private Function BelowHundred(n As Integer, beforeMille As Boolean) As String
            If n < 20 Then Return Units(n)
            Dim t As Integer = n \ 10
            Dim u As Integer = n Mod 10
            ' Seventy and ninety are built on sixty and eighty: SOIXANTE-DIX, QUATRE-VINGT-ONZE.
            If t = 7 OrElse t = 9 Then u += 10
            If u = 0 Then Return If(t = 8 AndAlso Not beforeMille, "QUATRE-VINGTS", Tens(t))
            If u = 1 AndAlso t < 8 Then Return Tens(t) & " ET UN"
            If u = 11 AndAlso t = 7 Then Return Tens(t) & " ET ONZE"
            Return Tens(t) & "-" & Units(u)
        End Function

    End Module

End Namespace
