''' <summary>
''' Writes an amount in Arabic words (تفقيط) with the currency and sub-currency names, for the
''' "المبلغ كتابة" line of the printed vouchers: 1250.5 with "ريال" and "هللة" gives
''' "فقط ألف ومائتان وخمسون ريال وخمسون هللة لا غير".
''' </summary>
Public Class ClassConvertNO

    Private ReadOnly ones() As String = {"", "واحد", "اثنان", "ثلاثة", "أربعة", "خمسة", "ستة", "سبعة", "ثمانية", "تسعة", "عشرة",
        "أحد عشر", "اثنا عشر", "ثلاثة عشر", "أربعة عشر", "خمسة عشر", "ستة عشر", "سبعة عشر", "ثمانية عشر", "تسعة عشر"}
    Private ReadOnly tens() As String = {"", "", "عشرون", "ثلاثون", "أربعون", "خمسون", "ستون", "سبعون", "ثمانون", "تسعون"}
    Private ReadOnly hundreds() As String = {"", "مائة", "مائتان", "ثلاثمائة", "أربعمائة", "خمسمائة", "ستمائة", "سبعمائة", "ثمانمائة", "تسعمائة"}

    ''' <summary>
    ''' The amount in words: the whole part with MyCur, then the hundredths (rounded) with
    ''' MySubCur when there are any.
    ''' </summary>
    Public Function NoToTxt(ByVal TheNo As Double, ByVal MyCur As String, ByVal MySubCur As String) As String
        Dim n As Decimal = Math.Round(CDec(Math.Abs(TheNo)), 2)
        Dim whole As Long = CLng(Decimal.Truncate(n))
        Dim frac As Integer = CInt((n - whole) * 100)
        Dim txt As String = "فقط "
        If whole > 0 Or frac = 0 Then
            txt &= NumToWords(whole) & " " & MyCur
            If frac > 0 Then txt &= " و"
        End If
        If frac > 0 Then
            txt &= NumToWords(frac) & " " & MySubCur
        End If
        Return txt & " لا غير"
    End Function

    ''' <summary>
    ''' A whole number (up to 999 milliards) in words, without currency.
    ''' </summary>
    Public Function NumToWords(ByVal num As Long) As String
        If num = 0 Then Return "صفر"
        Dim parts As New List(Of String)
        Dim milliards As Long = num \ 1000000000
        Dim millions As Long = (num \ 1000000) Mod 1000
        Dim thousands As Long = (num \ 1000) Mod 1000
        Dim rest As Long = num Mod 1000
        If milliards > 0 Then parts.Add(Scale(milliards, "مليار", "ملياران", "مليارات"))
        If millions > 0 Then parts.Add(Scale(millions, "مليون", "مليونان", "ملايين"))
        If thousands > 0 Then parts.Add(Scale(thousands, "ألف", "ألفان", "آلاف"))
        If rest > 0 Then parts.Add(Group(rest))
        Return String.Join(" و", parts)
    End Function

    ' One, two, three-to-ten and eleven-up take different forms of the scale word:
    ' ألف، ألفان، ثلاثة آلاف، أحد عشر ألف.
    Private Function Scale(ByVal n As Long, ByVal one As String, ByVal two As String, ByVal plural As String) As String
        If n = 1 Then Return one
        If n = 2 Then Return two
        If n >= 3 And n <= 10 Then Return Group(n) & " " & plural
        Return Group(n) & " " & one
    End Function

    ' 1 to 999.
    Private Function Group(ByVal n As Long) As String
        Dim h As Integer = CInt(n \ 100)
        Dim r As Integer = CInt(n Mod 100)
        Dim txt As String = hundreds(h)
        Dim t As String = ""
        If r > 0 And r < 20 Then
            t = ones(r)
        ElseIf r >= 20 Then
            If r Mod 10 = 0 Then
                t = tens(r \ 10)
            Else
                t = ones(r Mod 10) & " و" & tens(r \ 10)
            End If
        End If
        If txt <> "" And t <> "" Then Return txt & " و" & t
        Return txt & t
    End Function

End Class
