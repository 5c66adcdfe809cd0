Public Class CalcEqTests

    ''' <summary>
    ''' A character with every stat 100, MHP 1000, no equipment, add-ons or gifts, and the game data
    ''' set to the given add-on and gift rows.
    ''' </summary>
    Private Shared Function Character(ByVal ParamArray apd()() As Object) As PCDatas.PCDataRow
        Dim data As PCDatas = PCDatas.getInstance
        data.Clear()
        For Each a As Object() In apd
            data.ApdData.AddApdDataRow(a(0), a(1), a(2), False, False, a(3), 0, a(4))
        Next
        Dim table As New PCDatas.PCDataDataTable
        Dim pc As PCDatas.PCDataRow = table.NewPCDataRow
        pc.Eno = 1
        For Each stat As String In {"STR", "INT", "VIT", "MND", "TEC", "AGI", "MSP"}
            pc(stat) = 100
        Next
        pc.MHP = 1000
        pc.MaxEmbLv = 0 : pc.WExp = 0 : pc.GExp = 0 : pc.AExp = 0
        pc.ApdName = "" : pc.GiftList = ""
        table.AddPCDataRow(pc)
        Return pc
    End Function

    <Fact>
    Public Sub EquipmentIsCappedByEmbryoLevelAndExperience()
        Dim pc As PCDatas.PCDataRow = Character()
        pc.MaxEmbLv = 2 : pc.WExp = 0 : pc.GExp = 3
        pc.Wpn = "40" : pc.Grd = "12"
        PCDatas.getInstance.CalcEq(pc.Table, True, False, "")
        ' Caps: 2 * 5 + 0 ^ 1.6 = 10 and 2 * 5 + 3 ^ 1.6 = 15.8, floored; no accessory counts 0.
        Assert.Equal({"10", "12", "0"}, {pc.CWpn, pc.CGrd, pc.CAcc})
    End Sub

    <Fact>
    Public Sub AddOnsWeakenWhenRepeatedButIronWallAndImmortalGiftsFollowTheirOwnRules()
        Dim pc As PCDatas.PCDataRow = Character(New Object() {False, "攻撃", "STR", 0.1, "0"}, New Object() {False, "鉄壁", "VIT", 0.2, "0"}, New Object() {False, "不滅", "MHP", 0.5, "0"})
        pc.ApdName = "攻撃/攻撃/鉄壁/鉄壁/不滅/"
        pc.GiftList = "不滅/"
        PCDatas.getInstance.CalcEq(pc.Table, True, False, "")
        ' 攻撃: 100 * 1.1, then * 1.05; 鉄壁 add-ons are not weakened; the gift 不滅 counts as the first
        ' 不滅, so the add-on adds half: 1000 * 1.5 * 1.25.
        Assert.Equal({115, 144, 1875}, {pc.ESTR, pc.EVIT, pc.EMHP})
    End Sub

    <Fact>
    Public Sub LimitedGiftsCountOnlyWhenAskedForAndTurnGiftsLast()
        Dim pc As PCDatas.PCDataRow = Character(New Object() {True, "狩人", "TEC", 0.3, "3"}, New Object() {True, "見切", "TEC", 0.1, "0"})
        pc.GiftList = "狩人/見切/"
        PCDatas.getInstance.CalcEq(pc.Table, True, False, "")
        Assert.Equal(100, pc.ETEC)
        PCDatas.getInstance.CalcEq(pc.Table, True, True, "")
        ' 見切 at once (100 * 1.1), then the turn gift 狩人 on the result (110 * 1.3).
        Assert.Equal(143, pc.ETEC)
    End Sub

    <Fact>
    Public Sub LimitedTurnGiftsOfOneSignAddTheirTurnsAtTheStoredRate()
        Dim pc As PCDatas.PCDataRow = Character(New Object() {True, "狩人", "TEC", 0.3, "3"}, New Object() {True, "鷹目", "TEC", 0.1, "6"}, New Object() {True, "呪縛", "TEC", -0.3, "4"})
        pc.GiftList = "狩人/鷹目/呪縛/"
        PCDatas.getInstance.CalcEq(pc.Table, True, True, "")
        ' 鷹目 adds 0.1 * 6 / 0.3 = 2 turns to 狩人's 3; 呪縛's 1.2 leaves 狩人 one turn of 0.3.
        Assert.Equal(130, pc.ETEC)
    End Sub

    <Fact>
    Public Sub ACharacterWithoutAGiftListStillGetsItsAddOns()
        Dim pc As PCDatas.PCDataRow = Character(New Object() {False, "攻撃", "STR", 0.1, "0"})
        pc.ApdName = "攻撃/"
        pc.SetGiftListNull()
        PCDatas.getInstance.CalcEq(pc.Table, True, False, "")
        Assert.Equal(110, pc.ESTR)
        PCDatas.getInstance.CalcEq(pc.Table, True, True, "")
        Assert.Equal(110, pc.ESTR)
    End Sub
End Class
