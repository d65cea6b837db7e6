''' <summary>
''' Spells a money amount as words, in Arabic or in English, with the whole part as dinars and three
''' decimal places as fils. Each public function rounds the amount to three places and splits the
''' whole part into three-digit groups, starting from the lowest. It spells each nonzero group with
''' its language's group helper, adds a scale word, and then appends the fils, spelled by the same
''' helper. The Arabic path also uses ArbCounted to pick noun forms by count.
''' </summary>
Public Class clsConversion

    ' Amount in Arabic words, in dinars and fils.
    Public Function Horof(ByVal amount As Object) As String
        Dim d As Decimal = Math.Round(Convert.ToDecimal(amount, Globalization.CultureInfo.InvariantCulture), 3)
        ' fils is the rounded fraction times 1000, so 12.3456 rounds to 12.346 and gives n = 12
        ' and fils = 346. For a negative amount Int floors below zero, so the loop never runs and
        ' the words start with the zero word.
        Dim n As Long = CLng(Int(d)), fils As Integer = CInt((d - Int(d)) * 1000), i As Integer = 0, s As String = ""
        ' Row i holds group i's scale word in its one, two and many forms. Row 0 is empty because
        ' the lowest group takes no scale word. An amount of a billion or more reaches i = 3 and
        ' throws IndexOutOfRangeException.
        Dim sc(,) As String = {{"", "", ""}, {"ألف", "ألفان", "آلاف"}, {"مليون", "مليونان", "ملايين"}}
        Do While n > 0
            If n Mod 1000 > 0 Then
                Dim w As String = If(i = 0, ArbGroup(CInt(n Mod 1000)), ArbGroup(CInt(n Mod 1000), sc(i, 0), sc(i, 1), sc(i, 2)))
                ' Groups are built from the lowest up, so each higher group goes in front and is
                ' joined to the rest by the Arabic "and".
                s = w & If(s = "", "", " و" & s)
            End If
            n \= 1000
            i += 1
        Loop
        Return If(s = "", "صفر", s) & " " & ArbCounted(CLng(Int(d)), "دينار", "دنانير") & If(fils > 0, " و " & ArbGroup(fils) & " " & ArbCounted(fils, "فلس", "فلوس"), "")
    End Function

    ' Amount in English words, in dinars and fils.
    Public Function ConvertNumberToENG(ByVal amount As Object) As String
        Dim d As Decimal = Math.Round(Convert.ToDecimal(amount, Globalization.CultureInfo.InvariantCulture), 3)
        Dim n As Long = CLng(Int(d)), fils As Integer = CInt((d - Int(d)) * 1000), i As Integer = 0, s As String = ""
        Dim sc() As String = {"", " Thousand", " Million"}
        Do While n > 0
            ' A zero group adds nothing: 1,000,005 gives "Five ", skips the middle group, then
            ' becomes "One Million Five ". The same three-entry limit as the Arabic path applies
            ' here.
            If n Mod 1000 > 0 Then s = EngGroup(CInt(n Mod 1000)) & sc(i) & " " & s
            n \= 1000
            i += 1
        Loop
        ' Only exactly one dinar is singular. For example, 0.5 gives Zero Dinars and Five Hundred
        ' Fils.
        Return If(s = "", "Zero", s.Trim) & If(Int(d) = 1, " Dinar", " Dinars") & If(fils > 0, " and " & EngGroup(fils) & " Fils", "")
    End Function

    Private Function EngGroup(ByVal n As Integer) As String
        Dim O() As String = Split(",One,Two,Three,Four,Five,Six,Seven,Eight,Nine,Ten,Eleven,Twelve,Thirteen,Fourteen,Fifteen,Sixteen,Seventeen,Eighteen,Nineteen", ",")
        Dim T() As String = Split(",,Twenty,Thirty,Forty,Fifty,Sixty,Seventy,Eighty,Ninety", ",")
        Dim s As String = ""
        ' n is 0 to 999. 345 gives Three Hundred, then Forty, then Five, while 315 skips the tens
        ' step and reads O(15).
        If n >= 100 Then s = O(n \ 100) & " Hundred "
        n = n Mod 100
        If n >= 20 Then
            s &= T(n \ 10) & " "
            n = n Mod 10
        End If
        Return (s & O(n)).Trim
    End Function

    ' The noun after an Arabic count: plural when the count's last two digits are 3 to 10.
    Private Function ArbCounted(ByVal n As Long, ByVal one As String, ByVal many As String) As String
        ' Only the last two digits decide, so 13 and 111 take the first form and 105 takes the
        ' plural.
        Return If(n Mod 100 >= 3 And n Mod 100 <= 10, many, one)
    End Function

    ''' <summary>
    ''' Without scale words this spells 0 to 999 with no noun. With them it spells the group
    ''' followed by its scale noun, and the counts 1 and 2 become the noun's own one and two forms.
    ''' </summary>
    Private Function ArbGroup(ByVal n As Integer, Optional ByVal one As String = "", Optional ByVal two As String = "", Optional ByVal many As String = "") As String
        Dim r As Integer = n Mod 100
        If one <> "" Then
            If n = 1 Then Return one
            If n = 2 Then Return two
            ' For 102 with the thousand forms, the 100 part is spelled with its noun, then the
            ' Arabic "and", then the two form.
            If n > 100 And r < 3 And r > 0 Then Return ArbGroup(n - r, one, two, many) & " و" & ArbGroup(r, one, two, many)
            ' Exactly 200 uses a separate word instead of the plain spelling of H(2). The noun
            ' form still comes from ArbCounted.
            Return If(n = 200, "مائتا", ArbGroup(n)) & " " & ArbCounted(n, one, many)
        End If
        Dim O() As String = Split(",واحد,اثنان,ثلاثة,أربعة,خمسة,ستة,سبعة,ثمانية,تسعة,عشرة,أحد عشر,اثنا عشر,ثلاثة عشر,أربعة عشر,خمسة عشر,ستة عشر,سبعة عشر,ثمانية عشر,تسعة عشر", ",")
        Dim T() As String = Split(",,عشرون,ثلاثون,أربعون,خمسون,ستون,سبعون,ثمانون,تسعون", ",")
        Dim H() As String = Split(",مائة,مائتان,ثلاثمائة,أربعمائة,خمسمائة,ستمائة,سبعمائة,ثمانمائة,تسعمائة", ",")
        ' Units come before tens, so 45 gives O(5), then "and", then T(4). Below 20, O is indexed
        ' directly, and 0 gives the empty string.
        Dim s As String = If(r >= 20, If(r Mod 10 > 0, O(r Mod 10) & " و", "") & T(r \ 10), O(r))
        ' Hundreds lead. For 300, s is empty, so no joiner is added.
        If n >= 100 Then s = H(n \ 100) & If(s = "", "", " و" & s)
        Return s
    End Function

End Class
