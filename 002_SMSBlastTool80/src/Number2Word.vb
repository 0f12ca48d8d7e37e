''' <summary>
''' Spells an amount for NorvinixTextBox.ConvertToDisplayWord: the whole part in words followed by
''' Currency, then the two decimals in words followed by dotSide (e.g. Naira and Kobo).
''' </summary>
Public Class Number2Word
    Public Currency As String = ""
    Public dotSide As String = ""
    Private Shared ReadOnly Ones() As String = Split("Zero One Two Three Four Five Six Seven Eight Nine Ten Eleven Twelve Thirteen Fourteen Fifteen Sixteen Seventeen Eighteen Nineteen")
    Private Shared ReadOnly Tens() As String = Split("- - Twenty Thirty Forty Fifty Sixty Seventy Eighty Ninety")
    Private Shared ReadOnly Scales() As String = Split("- Thousand Million Billion Trillion")

    Public Function ConvertNow(ByVal text As String) As String
        Dim amount As Decimal = Math.Round(Math.Abs(CDec(Val(text))), 2)
        Dim whole As Long = Decimal.Truncate(amount)
        Dim coins As Integer = (amount - whole) * 100
        ConvertNow = If(Val(text) < 0, "Minus ", "") & Words(whole) & " " & Currency
        If coins > 0 Then ConvertNow = ConvertNow.Trim & ", " & Words(coins) & " " & dotSide
        Return ConvertNow.Trim
    End Function

    Private Function Words(ByVal n As Long) As String
        If n < 20 Then Return Ones(n)
        If n < 100 Then Return Tens(n \ 10) & If(n Mod 10 > 0, " " & Ones(n Mod 10), "")
        If n < 1000 Then Return Ones(n \ 100) & " Hundred" & If(n Mod 100 > 0, " And " & Words(n Mod 100), "")
        Dim scale As Integer = 4
        Do While n < 1000 ^ scale
            scale -= 1
        Loop
        Dim unit As Long = 1000 ^ scale
        Return Words(n \ unit) & " " & Scales(scale) & If(n Mod unit = 0, "", If(n Mod unit < 100, " And ", " ") & Words(n Mod unit))
    End Function
End Class
