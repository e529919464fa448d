''' <summary>
''' Spells out a monetary amount in Arabic words, as dinars followed by centimes. chiffre_Lettre
''' formats the number as a fixed-width digit string and cuts it into three-digit groups for
''' billions, millions, thousands and units, plus a two-digit centime group. Each non-zero group is
''' passed to cents, which turns a group of up to three digits into words, and the caller then
''' appends the scale or currency word.
''' </summary>
Module Module1
    Function chiffre_Lettre(ByVal chiffre As Double) As String
        Dim chaine As String = ""
        Dim Tab(5) As String
        ' The format gives at least one integer digit and exactly two decimals, and padding to 15
        ' puts the separator at index 12. For example, 1234567.89 becomes "000001234567.89".
        Dim ch As String = Format(chiffre, "###########0.00").ToString.PadLeft(15, "0"c)
        Dim t As Double, t2 As Double

        ' An amount of exactly zero returns here, so the result has no centime words.
        If chiffre = 0 Then
            chaine = "صفر دينار و"
            Return chaine
        End If

        ' For "000001234567.89" the groups are "000", "001", "234", "567" and "89". Index 12, the
        ' decimal separator, is skipped.
        Tab(0) = ch.Substring(0, 3)
        Tab(1) = ch.Substring(3, 3)
        Tab(2) = ch.Substring(6, 3)
        Tab(3) = ch.Substring(9, 3)
        Tab(4) = ch.Substring(13, 2)

        If Tab(0) <> "000" Then
            chaine = cents(Tab(0)) + " مليار "
        End If

        If Tab(1) <> "000" Then
            chaine += cents(Tab(1)) + " مليون "
        End If

        ' A thousands group of exactly 1 writes only the thousand word, with no count before it.
        ' For example, 1000 gives " ألف " and not "one thousand".
        t = Int(Val(Tab(2)))
        If t = 0 Then
            chaine = chaine + ""
        ElseIf t = 1 Then
            chaine += " ألف "
        Else
            chaine = chaine + cents(Tab(2)) + " ألف "
        End If

        t2 = Int(Val(Tab(3)))
        ' The zero word is written for the units only when nothing came before. For 0.50 the
        ' result starts with zero dinars, but for 2000.00 nothing is added here.
        If t2 = 0 Then
            If chaine <> "" Then
                chaine = chaine + ""
            Else
                chaine += " صفر "
            End If
        Else
            chaine = chaine + cents(Tab(3))
        End If

        chaine = chaine + " دينارا و "

        ' Val turns "05" into 5, so a leading zero in the centimes does not change the words.
        If Int(Val(Tab(4))) = 0 Then
            chaine += " صفر "
        Else
            chaine = chaine + cents(Tab(4))
        End If

        chaine += " سنتيم "
        Return chaine

    End Function

    ''' <summary>
    ''' Returns "" for an all-zero group. Otherwise it builds the words for a hundreds digit when
    ''' the group has three characters, then the words for the last two digits.
    ''' </summary>
    Private Function cents(ByVal groupe As String) As String

        Dim chaine As String = ""
        If Int(Val(groupe)) = 0 Then
            chaine = ""
        Else

            Dim Tab1(9) As String
            Dim Tab2(19) As String
            Tab1(0) = "عشرة"
            Tab1(1) = "عشرون"
            Tab1(2) = "ثلاثون"
            Tab1(3) = "أربعون"
            Tab1(4) = "خمسون"
            Tab1(5) = "ستون"
            Tab1(6) = "سبعون"
            Tab1(7) = "ثمانون"
            Tab1(8) = "تسعون"


            Tab2(0) = "واحد"
            Tab2(1) = "اثنان"
            Tab2(2) = "ثلاثة"
            Tab2(3) = "أربعة"
            Tab2(4) = "خمسة"
            Tab2(5) = "ستة"
            Tab2(6) = "سبعة"
            Tab2(7) = "ثمانية"
            Tab2(8) = "تسعة"
            Tab2(9) = "عشرة"
            Tab2(10) = "أحد عشر"
            Tab2(11) = "اثنا عشر"
            Tab2(12) = "ثلاثة عشر"
            Tab2(13) = "أربعة عشر"
            Tab2(14) = "خمسة عشر"
            Tab2(15) = "ستة عشر"
            Tab2(16) = "سبعة عشر"
            Tab2(17) = "ثمانية عشر"
            Tab2(18) = "تسعة عشر"

            Dim ch As String = ""
            If Len(groupe) = 3 And Int(Val(groupe.Substring(0, 1))) <> 0 Then
                ' A hundreds digit of 1 writes only the hundred word. Digits 2 to 9 take their
                ' count from Tab2 at index digit−1, so 3 uses Tab2(2).
                If Int(Val(groupe.Substring(0, 1))) = "1" Then
                    chaine += " مائة "
                Else
                    chaine = chaine + Tab2(Val(groupe.Substring(0, 1)) - 1) + " مائة "
                End If
            End If

            ' Three-character groups take their last two digits. The two-character centime group
            ' is used whole, and Val drops leading zeros, so "07" becomes "7".
            If Len(groupe) > 2 Then
                ch = ch + Val(groupe.Substring(1, 2)).ToString
            Else
                ch = ch + Val(groupe).ToString
            End If
            ' ch is a string compared as a number here, which needs late-bound conversion. A
            ' remainder of zero, as in 300, leaves only the hundreds words.
            If ch = 0 Then
                chaine = chaine
                Return chaine
            ElseIf ch < 20 And ch > 0 Then
                chaine = chaine + " " + Tab2(ch - 1)
            ElseIf ch = 20 Or ch = 30 Or ch = 40 Or ch = 50 Or ch = 60 Or ch = 70 Or ch = 80 Or ch = 90 Then
                ' Round tens index Tab1 by value/10−1, so 40 maps to Tab1(3).
                chaine = chaine + " " + Tab1(ch / 10 - 1)
            Else

                ' The other remainders from 21 to 99 come here. The phrases for 71–76 and 91–96
                ' are written out in full rather than built from Tab2.
                Select Case ch

                    Case Int(ch) >= 21 And Int(ch) <= 29
                        chaine = chaine.ToString + " عشرون " + Tab2(ch - 21)
                    Case Int(ch) >= 31 And Int(ch) <= 39
                        chaine = chaine.ToString + " ثلاثون " + Tab2(ch - 31)
                    Case Int(ch) >= 41 And Int(ch) <= 49
                        chaine = chaine.ToString + " أربعون " + Tab2(ch - 41)
                    Case Int(ch) >= 51 And Int(ch) <= 59
                        chaine = chaine.ToString + " خمسون " + Tab2(ch - 51)
                    Case Int(ch) >= 61 And Int(ch) <= 69
                        chaine = chaine.ToString + " ستون " + Tab2(ch - 61)
                    Case Int(ch) >= 77 And Int(ch) <= 79
                        chaine = chaine.ToString + " سبعون " + Tab2(ch - 71)
                    Case Int(ch) = 71
                        chaine = chaine.ToString + " واحدوسبعون"
                    Case Int(ch) = 72
                        chaine = chaine.ToString + " اثنان وسبعون"
                    Case Int(ch) = 73
                        chaine = chaine.ToString + " ثلاثة وسبعون"
                    Case Int(ch) = 74
                        chaine = chaine.ToString + " أربعة وسبعون"
                    Case Int(ch) = 75
                        chaine = chaine.ToString + " خمسة وسبعون"
                    Case Int(ch) = 76
                        chaine = chaine.ToString + " ستة وسبعون"
                    Case Int(ch) >= 81 And Int(ch) <= 89
                        chaine = chaine.ToString + " ثمانون " + Tab2(ch - 81)
                    Case Int(ch) >= 97 And Int(ch) <= 99
                        chaine = chaine.ToString + " تسعون " + Tab2(ch - 91)

                    Case Int(ch) = 91
                        chaine = chaine.ToString + " واحد وتسعون"
                    Case Int(ch) = 92
                        chaine = chaine.ToString + " اثنان وتسعون"
                    Case Int(ch) = 93
                        chaine = chaine.ToString + " ثلاثة وتسعون"
                    Case Int(ch) = 94
                        chaine = chaine.ToString + " أربعة وتسعون"
                    Case Int(ch) = 95
                        chaine = chaine.ToString + " خمسة وتسعون"
                    Case Int(ch) = 96
                        chaine = chaine.ToString + " ستة وتسعون"

                End Select
            End If
        End If

        Return chaine
    End Function


End Module
