' Montant en toutes lettres (majuscules) pour le chèque, en dinars tunisiens : 1 dinar = 1000 millimes.
Module ModLettres

    ''' <summary>
    ''' Séparateur décimal de la culture, fixé au chargement de FrmPrintCheck.
    ''' </summary>
    Public Sep As String

    Private ReadOnly Unites() As String = {"", "UN", "DEUX", "TROIS", "QUATRE", "CINQ", "SIX", "SEPT", "HUIT", "NEUF", "DIX", _
        "ONZE", "DOUZE", "TREIZE", "QUATORZE", "QUINZE", "SEIZE", "DIX-SEPT", "DIX-HUIT", "DIX-NEUF"}
    Private ReadOnly Dizaines() As String = {"", "", "VINGT", "TRENTE", "QUARANTE", "CINQUANTE", "SOIXANTE", "SOIXANTE", "QUATRE-VINGT", "QUATRE-VINGT"}

    ''' <summary>
    ''' Ecrit Nombre en lettres suivi de DINAR(S), et les millimes en lettres s'il y en a.
    ''' Py = 0 : usage de France (SOIXANTE-DIX, QUATRE-VINGTS). Monnaie = 2 : dinar et millimes.
    ''' DCI = 1 : la partie décimale (millimes) est écrite en lettres. Ce sont les seules valeurs que le programme passe.
    ''' </summary>
    Public Function EnTexte(ByVal Nombre As Double, ByVal Py As Byte, ByVal Monnaie As Byte, ByVal DCI As Byte) As String
        Dim Total As Decimal = Math.Round(CDec(Nombre) * 1000)
        Dim Dinars As Decimal = Decimal.Truncate(Total / 1000)
        Dim Millimes As Integer = CInt(Total - Dinars * 1000)

        EnTexte = Entier(Dinars)
        If Dinars > 0 And Dinars Mod 1000000 = 0 Then EnTexte &= " DE"
        EnTexte &= If(Dinars > 1, " DINARS", " DINAR")
        If Millimes > 0 Then EnTexte &= " " & Entier(Millimes) & If(Millimes > 1, " MILLIMES", " MILLIME")
    End Function

    Private Function Entier(ByVal Nombre As Decimal) As String
        If Nombre = 0 Then Return "ZERO"
        Dim Noms() As String = {"MILLIARD", "MILLION", "MILLE"}
        Dim Diviseurs() As Decimal = {1000000000D, 1000000D, 1000D, 1D}
        Dim Texte As String = ""
        For i As Integer = 0 To 3
            Dim Groupe As Integer = CInt(Decimal.Truncate(Nombre / Diviseurs(i)) Mod 1000)
            If Groupe > 0 Then
                ' MILLE s'écrit sans UN ; CENTS et QUATRE-VINGTS restent invariables devant MILLE
                If Not (Groupe = 1 And i = 2) Then Texte &= " " & Centaines(Groupe, i <> 2)
                If i < 3 Then Texte &= " " & Noms(i) & If(Groupe > 1 And i < 2, "S", "")
            End If
        Next
        Return Texte.Trim
    End Function

    Private Function Centaines(ByVal Nombre As Integer, ByVal Final As Boolean) As String
        Dim c As Integer = Nombre \ 100
        Dim r As Integer = Nombre Mod 100
        Dim Texte As String = ""
        If c > 1 Then Texte = Unites(c) & " "
        If c > 0 Then Texte &= "CENT" & If(c > 1 And r = 0 And Final, "S", "")
        If r = 0 Then Return Texte
        If r < 20 Then Return (Texte & " " & Unites(r)).Trim

        Dim d As Integer = r \ 10
        Dim u As Integer = r Mod 10
        If d = 7 Or d = 9 Then u += 10
        Texte = (Texte & " " & Dizaines(d)).Trim
        If u = 0 Then Return Texte & If(d = 8 And Final, "S", "")
        If (u = 1 Or u = 11) And d < 8 Then Return Texte & " ET " & Unites(u)
        Return Texte & "-" & Unites(u)
    End Function

End Module
