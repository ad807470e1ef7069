Imports ValvoRo

''' <summary>Each category pays as the window's code has it (dice given left to right, white then red).</summary>
Public Class YatkyCategoryTests

    ''' <summary>
    ''' Each case gives the menu button (3 to 6), the handler, the dice as digits, player 1's cell
    ''' and the expected text; a 0 digit sets that die to zero. Where a pair, two pairs, three or
    ''' four of a kind is made, the pay equals the dice total, as in 2+5+2+6+1 = 16. In the five-
    ''' and six-dice rows, full house, small straight and straight pay 25, 30 and 40, while the
    ''' twelve-dice house pays its total, 34.
    ''' </summary>
    <Theory>
    <InlineData(3, "btn3", "33135", "3", "9")>
    <InlineData(3, "Button1", "25261", "1pair", "16")>
    <InlineData(3, "Button1", "12346", "1pair", "0")>
    <InlineData(3, "Button2", "41416", "2pairs", "16")>
    <InlineData(3, "Button2", "33355", "2pairs", "19")>
    <InlineData(3, "Button3", "62661", "3kind", "21")>
    <InlineData(3, "Button4", "55552", "4kind", "22")>
    <InlineData(3, "Button4", "55522", "4kind", "0")>
    <InlineData(3, "Button5", "33355", "house", "25")>
    <InlineData(3, "Button5", "22334", "house", "0")>
    <InlineData(3, "Button6", "12346", "sstraight", "30")>
    <InlineData(3, "Button6", "13466", "sstraight", "0")>
    <InlineData(3, "Button7", "23456", "straight", "40")>
    <InlineData(3, "Button7", "12255", "straight", "0")>
    <InlineData(3, "Button7", "12346", "straight", "0")>
    <InlineData(3, "Button8", "12346", "chance", "16")>
    <InlineData(3, "Button9", "12346", "yatky", "0")>
    <InlineData(4, "Button1", "252160", "1pair", "16")>
    <InlineData(4, "Button3", "626610", "3kind", "21")>
    <InlineData(4, "Button5", "333550", "house", "25")>
    <InlineData(4, "Button6", "134660", "sstraight", "0")>
    <InlineData(4, "Button7", "234560", "straight", "40")>
    <InlineData(4, "Button7", "012255", "straight", "0")>
    <InlineData(4, "Button8", "123460", "chance", "16")>
    <InlineData(5, "Button1", "1234512666", "1pair", "36")>
    <InlineData(5, "Button1", "1234516666", "1pair", "0")>
    <InlineData(5, "Button4", "1234512345", "4kind", "30")>
    <InlineData(5, "Button8", "1234516666", "chance", "40")>
    <InlineData(6, "Button1", "123456126666", "1pair", "48")>
    <InlineData(6, "Button5", "335261334211", "house", "34")>
    <InlineData(6, "Button6", "335261334211", "sstraight", "0")>
    <InlineData(6, "Button8", "335261334211", "chance", "34")>
    Sub CategoryPays(button As Integer, handler As String, dice As String, cell As String, expected As String)
        ' One player is chosen so the result is read from player 1's cell.
        Dim f = YatkyRulesTests.OpenAlone(button)
        ' Each character becomes one die; every case gives exactly the window's count of 5, 6, 10
        ' or 12 digits, so Roll never has to repeat faces here.
        YatkyRulesTests.Roll(f, button, dice.Select(Function(c) CInt(CStr(c))).ToArray())
        Assert.Equal(expected, YatkyRulesTests.Score(f, handler, cell))
        f.Dispose()
    End Sub

End Class
