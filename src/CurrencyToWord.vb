''' <summary>
''' An amount in English words, for the SAY line of the invoice and payment prints.
''' </summary>
Public Class CurrencyToWord

    ''' <summary>
    ''' Indexed by a number below 20; entry 0 is empty so a zero digit adds no word.
    ''' </summary>
    Private Shared ReadOnly Ones As String() = {"", "ONE", "TWO", "THREE", "FOUR", "FIVE", "SIX", "SEVEN", "EIGHT", "NINE", "TEN",
        "ELEVEN", "TWELVE", "THIRTEEN", "FOURTEEN", "FIFTEEN", "SIXTEEN", "SEVENTEEN", "EIGHTEEN", "NINETEEN"}
    ''' <summary>
    ''' Indexed by the tens digit; entries 0 and 1 are empty because numbers below 20 come from
    ''' Ones.
    ''' </summary>
    Private Shared ReadOnly Tens As String() = {"", "", "TWENTY", "THIRTY", "FORTY", "FIFTY", "SIXTY", "SEVENTY", "EIGHTY", "NINETY"}
    Private Shared ReadOnly Scales As String() = {"", " THOUSAND", " MILLION", " BILLION", " TRILLION"}

    ''' <summary>
    ''' For example 1234.5 gives "ONE THOUSAND TWO HUNDRED THIRTY FOUR AND CENTS FIFTY ONLY".
    ''' </summary>
    Public Function AmtInWord(ByVal amount As Double) As String
        ' The sign is dropped here and added back as "MINUS " at the end; for example 0.125 rounds
        ' to 0.13.
        Dim rounded As Decimal = Math.Round(CDec(Math.Abs(amount)), 2, MidpointRounding.AwayFromZero)
        Dim whole As Decimal = Decimal.Truncate(rounded)
        ' For 1234.5, whole is 1234 and cents is 50.
        Dim cents As Integer = CInt((rounded - whole) * 100)

        ' WholeInWords returns an empty string for zero, so ZERO is supplied here.
        Dim words As String = If(whole = 0, "ZERO", WholeInWords(whole))
        If cents > 0 Then words &= " AND CENTS " & BelowThousand(cents)
        Return If(amount < 0, "MINUS ", "") & words & " ONLY"
    End Function

    Private Function WholeInWords(ByVal whole As Decimal) As String
        Dim parts As New List(Of String)
        Dim scale As Integer = 0
        Do While whole > 0
            ' Takes three digits at a time from the right, so 1234 gives 234, then 1 with
            ' THOUSAND; a zero group adds nothing.
            Dim group As Integer = CInt(whole Mod 1000)
            If group > 0 Then parts.Insert(0, BelowThousand(group) & Scales(scale))
            whole = Decimal.Truncate(whole / 1000)
            scale += 1
        Loop
        Return String.Join(" ", parts)
    End Function

    Private Function BelowThousand(ByVal n As Integer) As String
        Dim parts As New List(Of String)
        If n >= 100 Then
            parts.Add(Ones(n \ 100) & " HUNDRED")
            n = n Mod 100
        End If
        If n >= 20 Then
            ' For example, 34 gives "THIRTY FOUR" and 40 gives "FORTY".
            parts.Add(Tens(n \ 10) & If(n Mod 10 > 0, " " & Ones(n Mod 10), ""))
        ElseIf n > 0 Then
            parts.Add(Ones(n))
        End If
        Return String.Join(" ", parts)
    End Function

End Class
