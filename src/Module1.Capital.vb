' Sums, for each of the j1 to j4 field sets, cash plus four asset holdings weighted by shared
' per-asset values, and stores each total in its module-level field.
Partial Module Module1

    ''' <summary>
    ''' Totals are snapshots of the current value and holding fields, so this must be rerun after
    ''' any of them change.
    ''' </summary>
    Public Sub calculcapitaltotal()
        ' Indexes 0 to 3 pair with valuejaune, valuevert, valuebleu and valuerouge in order; for
        ' example, moneyj1 100 with assetsj1(0) 2 at valuejaune 5 and other holdings 0 gives 110.
        capitaltotalj1 = moneyj1 + (valuejaune * assetsj1(0)) + (valuevert * assetsj1(1)) + (valuebleu * assetsj1(2)) + (valuerouge * assetsj1(3))
        capitaltotalj2 = moneyj2 + (valuejaune * assetsj2(0)) + (valuevert * assetsj2(1)) + (valuebleu * assetsj2(2)) + (valuerouge * assetsj2(3))
        capitaltotalj3 = moneyj3 + (valuejaune * assetsj3(0)) + (valuevert * assetsj3(1)) + (valuebleu * assetsj3(2)) + (valuerouge * assetsj3(3))
        capitaltotalj4 = moneyj4 + (valuejaune * assetsj4(0)) + (valuevert * assetsj4(1)) + (valuebleu * assetsj4(2)) + (valuerouge * assetsj4(3))
    End Sub

End Module
