'******************************
'Getal: de eigenschappen van een ingetypt geheel getal
'******************************
Public Class Getal

    Private waarde As Integer

    Public Sub New(ByVal waarde As Integer)
        Me.waarde = waarde
    End Sub

    Public Function isEven() As Boolean
        Return waarde Mod 2 = 0
    End Function

    'deelbaar door 1 en zichzelf alleen: delers proberen tot de wortel
    Public Function isPriemGetal() As Boolean
        If waarde < 2 Then Return False
        Dim deler As Integer = 2
        Do While deler <= waarde \ deler
            If waarde Mod deler = 0 Then Return False
            deler += 1
        Loop
        Return True
    End Function

    'som van de delers kleiner dan het getal zelf: elke deler tot de wortel telt met zijn tegenhanger
    Public Function isPerfectGetal() As Boolean
        If waarde < 2 Then Return False
        Dim som As Long = 1
        Dim deler As Integer = 2
        Do While deler <= waarde \ deler
            If waarde Mod deler = 0 Then
                som += deler
                If deler <> waarde \ deler Then som += waarde \ deler
            End If
            deler += 1
        Loop
        Return som = waarde
    End Function

    'zeef van de geluksgetallen over 1, 3, 5, ... tot en met het getal zelf:
    'het volgende overgebleven getal k schrapt elk k-de overgebleven getal
    Public Function isGeluksGetal() As Boolean
        If waarde < 1 OrElse waarde Mod 2 = 0 Then Return False
        Dim getallen(waarde \ 2) As Integer
        For i As Integer = 0 To waarde \ 2
            getallen(i) = 2 * i + 1
        Next
        Dim aantal As Integer = getallen.Length
        Dim stap As Integer = 1
        Do While stap < aantal AndAlso getallen(stap) <= aantal
            Dim k As Integer = getallen(stap)
            'de eerste k - 1 blijven staan; daarna schuift elk blok van k - 1 tussen twee geschrapte op
            Dim nieuw As Integer = k - 1
            For begin As Integer = k To aantal - 1 Step k
                Dim lengte As Integer = Math.Min(k - 1, aantal - begin)
                Array.Copy(getallen, begin, getallen, nieuw, lengte)
                nieuw += lengte
            Next
            aantal = nieuw
            stap += 1
        Loop
        'het getal zelf staat achteraan zolang het niet geschrapt is
        Return getallen(aantal - 1) = waarde
    End Function

End Class
