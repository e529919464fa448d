''' <summary>
''' Spells a money amount as uppercase French words in dinars and centimes, and separately escapes
''' text for LIKE filters. chiffre_Lettre formats the amount as a fixed-width digit string and cuts
''' it into four three-digit groups plus two centime digits. It passes each nonzero group to cents,
''' which spells up to three digits, then appends the scale word (MILLIARD, MILLION, MILLE) and the
''' currency words itself. EchapperLike shares no state with the conversion.
''' </summary>
Module Module2
    Public Function chiffre_Lettre(chiffre As Double) As String
        Dim Ch_Final As String = ""
        Dim T(5) As String
        Dim Ch As String, It As Double, CENT_SPECIAL As Double

        ' Padding to 15 characters fixes the slice offsets below: billions 0–2, millions 3–5,
        ' thousands 6–8, units 9–11, the decimal separator at 12 and centimes 13–14. For example,
        ' 1234.5 becomes "000000001234.50". The offsets hold only while the formatted amount is at
        ' most 15 characters long.
        Ch = Format(chiffre, "###########0.00")
        Ch = Ch.ToString().PadLeft(15, "0")

        ' Zero is answered directly, so the group logic below never has to produce a sentence with
        ' no number in it.
        If chiffre = 0 Then
            Ch_Final = "ZERO DINARS"
            Return Ch_Final
        End If

        T(0) = Ch.Substring(0, 3)
        T(1) = Ch.Substring(3, 3)
        T(2) = Ch.Substring(6, 3)
        T(3) = Ch.Substring(9, 3)
        T(4) = Ch.Substring(13, 2)

        If Not T(0) = "000" Then Ch_Final = cents(T(0)) + " MILLIARD "
        If Not T(1) = "000" Then Ch_Final = Ch_Final + cents(T(1)) + " MILLION "
        It = Int(Val(T(2)))
        If It = 0 Then
            Ch_Final = Ch_Final + ""
        ElseIf It = 1 Then
            Ch_Final = Ch_Final + " MILLE "
        Else
            Ch_Final = Ch_Final + cents(T(2)) + " MILLE "
        End If
        CENT_SPECIAL = Int(Val(T(3)))

        ' ZERO is added only when no higher group wrote anything. For example, 0.50 gives " ZERO
        ' DINARS ET " and then the centime words.
        If CENT_SPECIAL = 0 Then
            If Not Ch_Final = "" Then Ch_Final = Ch_Final + "" Else Ch_Final = Ch_Final + " ZERO "
        Else
            Ch_Final = Ch_Final + cents(T(3))
        End If

        Ch_Final = Ch_Final + " DINARS ET "
        ' Centimes are always spelled out, even when they are zero. For example, 12.00 ends in "
        ' ZERO  CENTIME(S) ".
        If Int(Val(T(4))) = 0 Then
            Ch_Final = Ch_Final + " ZERO "
        Else
            Ch_Final = Ch_Final + cents(T(4))

        End If
        Ch_Final = Ch_Final + " CENTIME(S) "
        Return Ch_Final
    End Function
    ''' <summary>
    ''' Takes a two- or three-digit string and returns its French words, with uneven spacing that
    ''' the caller leaves as it is. An all-zero group returns an empty string.
    ''' </summary>
    Private Function cents(var1 As String) As String
        Dim cnts As String = ""
        If Int(Val(var1)) = 0 Then
            cents = ""
            Exit Function
        End If
        Dim diz(9) As String
        diz(0) = "DIX"
        diz(1) = "VINGT"
        diz(2) = "TRENTE"
        diz(3) = "QUARANTE"
        diz(4) = "CINQUANTE"
        diz(5) = "SOIXANTE"
        diz(6) = "SOIXANTE DIX"
        diz(7) = "QUATRE VINGT"
        diz(8) = "QUATRE VINGT DIX"
        Dim unn(19) As String
        unn(0) = "UN"
        unn(1) = "DEUX"
        unn(2) = "TROIS"
        unn(3) = "QUATRE"
        unn(4) = "CINQ"
        unn(5) = "SIX"
        unn(6) = "SEPT"
        unn(7) = "HUIT"
        unn(8) = "NEUF"
        unn(9) = "DIX"
        unn(10) = "ONZE"
        unn(11) = "DOUZE"
        unn(12) = "TREIZE"
        unn(13) = "QUATORZE"
        unn(14) = "QUINZE"
        unn(15) = "SEIZE"
        unn(16) = "DIX SEPT"
        unn(17) = "DIX HUIT"
        unn(18) = "DIX NEUF"
        Dim fin As String = ""
        ' Hundreds exist only for three-character groups. A leading 1 gives CENT alone, and any
        ' other digit d gives unn(d-1) plus CENT, so "3xx" starts with "TROIS CENT".
        If Len(var1) = 3 And Not Int(Val(var1.Substring(0, 1))) = 0 Then

            If Int(Val(var1.Substring(0, 1))) = "1" Then
                cnts = cnts + " CENT "
            Else
                cnts = cnts + unn(Val(var1.Substring(0, 1)) - 1) + " CENT "
            End If

        End If
        ' Val turns the last two digits into a number, which drops any leading zero: "205" gives
        ' fin "5", and "07" gives "7".
        If Len(var1) > 2 Then
            fin = fin + Val(var1.Substring(1, 2)).ToString
        Else
            fin = fin + Val(var1).ToString
        End If
        ' When the last two digits are zero, only the hundreds part is returned. For example,
        ' "300" gives " TROIS CENT ".
        If fin = 0 Then
            cnts = cnts
            Return cnts
        End If
        ' unn is indexed from zero, so fin 1 to 19 maps to unn(fin-1). For example, 15 gives
        ' unn(14), QUINZE.
        If fin < 20 And fin > 0 Then
            cnts = cnts + " " + unn(fin - 1)
        ElseIf fin = 20 Or fin = 30 Or fin = 40 Or fin = 50 Or fin = 60 Or fin = 70 Or fin = 80 Or fin = 90 Then
            cnts = cnts + " " + diz(fin / 10 - 1)
        Else
            Select Case fin
                Case Int(fin) >= 21 And Int(fin) <= 29
                    cnts = cnts.ToString + " VINGT " + unn(fin - 21)
                Case Int(fin) >= 31 And Int(fin) <= 39
                    cnts = cnts.ToString + " TRENTE " + unn(fin - 31)
                Case Int(fin) >= 41 And Int(fin) <= 49
                    cnts = cnts.ToString + " QUARANTE " + unn(fin - 41)
                Case Int(fin) >= 51 And Int(fin) <= 59
                    cnts = cnts.ToString + " CINQUANTE " + unn(fin - 51)
                Case Int(fin) >= 61 And Int(fin) <= 69
                    cnts = cnts.ToString + " SOIXANTE " + unn(fin - 61)
                Case Int(fin) >= 77 And Int(fin) <= 79
                    cnts = cnts.ToString + " SOIXANTE DIX " + unn(fin - 71)
                Case Int(fin) = 71
                    cnts = cnts.ToString + " SOIXANTE ONZE"
                Case Int(fin) = 72
                    cnts = cnts.ToString + " SOIXANTE DOUZE"
                Case Int(fin) = 73
                    cnts = cnts.ToString + " SOIXANTE TREIZE"
                Case Int(fin) = 74
                    cnts = cnts.ToString + " SOIXANTE QUATORZE"
                Case Int(fin) = 75
                    cnts = cnts.ToString + " SOIXANTE QUINZE"
                Case Int(fin) = 76
                    cnts = cnts.ToString + " SOIXANTE SEIZE"
                Case Int(fin) >= 81 And Int(fin) <= 89
                    cnts = cnts.ToString + " QUATRE VINGT " + unn(fin - 81)
                Case Int(fin) >= 97 And Int(fin) <= 99
                    cnts = cnts.ToString + " QUATRE VINGT DIX " + unn(fin - 91)
                Case Int(fin) = 91
                    cnts = cnts.ToString + " QUATRE VINGT ONZE"
                Case Int(fin) = 92
                    cnts = cnts.ToString + " QUATRE VINGT DOUZE"
                Case Int(fin) = 93
                    cnts = cnts.ToString + " QUATRE VINGT TREIZE"
                Case Int(fin) = 94
                    cnts = cnts.ToString + " QUATRE VINGT QUATORZE"
                Case Int(fin) = 95
                    cnts = cnts.ToString + " QUATRE VINGT QUINZE"
                Case Int(fin) = 96
                    cnts = cnts.ToString + " QUATRE VINGT SEIZE"
            End Select
        End If
        Return cnts
    End Function

    ' Wildcard and bracket characters typed in a search are matched literally by a LIKE filter,
    ' where they would otherwise make the pattern invalid.
    Function EchapperLike(ByVal texte As String) As String
        ' The $0 in the pattern puts each [, ], * or % inside brackets by itself. For example,
        ' "50%" becomes "50[%]".
        Return System.Text.RegularExpressions.Regex.Replace(texte, "[\[\]*%]", "[$0]")
    End Function
End Module
