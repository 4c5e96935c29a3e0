Option Strict Off
Option Explicit On

' UNITSMDI: every value shown goes through these conversions, in the unit system the timer window
' selects (0 METRIC, 1 AMERICAN).
<TestFixture, Order(7)>
Public Class UnitsTests

    <TearDown>
    Public Sub BackToMetric()
        ' Later tests start in metric even if an assertion here fails while American is selected.
        UNITSMDI.UNITS_IN_VB = 0
    End Sub

    <Test>
    Public Sub ConversionsFollowTheSelectedUnitSystem()
        UNITSMDI.SET_VB_UNITS()
        UNITSMDI.UNITS_IN_VB = 0
        ' Metric passes values through, except that pressure subtracts 101.3 (201.3 gives
        ' "100.0").
        Assert.AreEqual({"100.0", "100.0", "10.0", "50.0"}, {UNITSMDI.TEMPOUT(100), UNITSMDI.PRESSOUT2(201.3), UNITSMDI.FLOWOUT1(10), UNITSMDI.LEVLOUT1(50)})
        UNITSMDI.UNITS_IN_VB = 1
        ' American: 100 degrees gives 212. 100 × 0.14493 rounds to 14.5. Flow scales by 7.92 (10
        ' to 79.2) and level by about 0.394 (50 to 19.7).
        Assert.AreEqual({"212.0", "14.5", "79.2", "19.7"}, {UNITSMDI.TEMPOUT(100), UNITSMDI.PRESSOUT2(201.3), UNITSMDI.FLOWOUT1(10), UNITSMDI.LEVLOUT1(50)})
    End Sub

    <Test>
    Public Sub InputConversionsUndoTheOutputOnes()
        UNITSMDI.SET_VB_UNITS()
        UNITSMDI.UNITS_IN_VB = 1
        ' The output strings are rounded to one decimal, so the round trip only comes back within
        ' 0.1 and 0.2.
        Assert.AreEqual(201.3, UNITSMDI.PRESSIN2(UNITSMDI.PRESSOUT2(201.3)), 0.1)
        Assert.AreEqual(50.0, UNITSMDI.LEVLIN1(UNITSMDI.LEVLOUT1(50)), 0.2)
    End Sub
End Class
