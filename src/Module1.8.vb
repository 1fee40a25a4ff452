Module Module1

    Public assetsj1 As ArrayList
    Public assetsj2 As ArrayList
    Public assetsj3 As ArrayList
    Public assetsj4 As ArrayList
    Public valuejaune As Single
    Public valuerouge As Single
    Public valuevert As Single
    Public valuebleu As Single
    Public moneyj1, moneyj2, moneyj3, moneyj4 As Integer
    Public capitaltotalj1, capitaltotalj2, capitaltotalj3, capitaltotalj4 As Integer

    ''' <summary>
    ''' Totals are rounded to Integer, halves to even: cash 10 plus holdings worth 2.5 gives 12.
    ''' </summary>
    Public Sub calculcapitaltotal()
        ' Each list holds counts in the order yellow, green, blue, red, which differs from the
        ' price declarations; a list shorter than four throws.
        capitaltotalj1 = moneyj1 + (valuejaune * assetsj1(0)) + (valuevert * assetsj1(1)) + (valuebleu * assetsj1(2)) + (valuerouge * assetsj1(3))
        capitaltotalj2 = moneyj2 + (valuejaune * assetsj2(0)) + (valuevert * assetsj2(1)) + (valuebleu * assetsj2(2)) + (valuerouge * assetsj2(3))
        capitaltotalj3 = moneyj3 + (valuejaune * assetsj3(0)) + (valuevert * assetsj3(1)) + (valuebleu * assetsj3(2)) + (valuerouge * assetsj3(3))
        capitaltotalj4 = moneyj4 + (valuejaune * assetsj4(0)) + (valuevert * assetsj4(1)) + (valuebleu * assetsj4(2)) + (valuerouge * assetsj4(3))
    End Sub

End Module
