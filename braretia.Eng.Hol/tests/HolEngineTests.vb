''' <summary>
''' HolEngine driven as frmMAIN drives it, with the Data folder copied beside the test assembly.
''' The expected numbers use the TS-600 row: DimC = DimF = 600, FactorDP 0.6, MaxCubeT12 600,
''' KgAt100 7, KgAt200 12, PriceBase 350, PricePerM 900; Parameters: BYPPAK1..3 = 0, 1.5, 0.6.
''' </summary>
Public Class HolEngineTests

    ''' <summary>
    ''' The Data folder is looked up under the test assembly's base directory.
    ''' </summary>
    Shared ReadOnly sDataPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
    ''' <summary>
    ''' Both winter streams carry 1500, with inlets −10 and 22 that are 32 apart; this difference
    ''' gives the 0.32 factor used below.
    ''' </summary>
    Const sWinter As String = "I_AirflowZL1=1500;I_AirflowAL1=1500;I_AirTleZL1=-10;I_AirRfeZL1=90;I_AirTleAL1=22;I_AirRfeAL1=50"
    ''' <summary>
    ''' Summer inlets of 32 and 24 are 8 apart, which gives the 0.08 factor used below.
    ''' </summary>
    Const sSummer As String = "I_AirflowZL2=1500;I_AirflowAL2=1500;I_AirTleZL2=32;I_AirRfeZL2=70;I_AirTleAL2=24;I_AirRfeAL2=50"

    Private Shared Function Started() As HolEngine
        Dim oEngine As New HolEngine
        Assert.Equal(0, oEngine.ServiceStart(sDataPath, "key"))
        Return oEngine
    End Function

    ''' <summary>
    ''' Splits the "name=value;" pairs into a dictionary; the EndsWith check pins the ";" that
    ''' GetResult writes after every pair.
    ''' </summary>
    Private Shared Function Result(oEngine As HolEngine, iResult As Integer) As Dictionary(Of String, String)
        Dim sResult As String = ""
        Assert.Equal(0, oEngine.GetResult(iResult, sResult))
        Assert.EndsWith(";", sResult)
        Return sResult.TrimEnd(";"c).Split(";"c).Select(Function(s) s.Split("="c)).ToDictionary(Function(a) a(0), Function(a) a(1))
    End Function

    Private Shared Function Num(oRes As Dictionary(Of String, String), sName As String) As Double
        Return Double.Parse(oRes(sName), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Rounds the same way as Helper.RMe, so expected numbers match the engine's, e.g. 0.6944 to
    ''' 0.69.
    ''' </summary>
    Private Shared Function R(dValue As Double, iDigits As Integer) As Double
        Return Math.Round(dValue, iDigits, MidpointRounding.AwayFromZero)
    End Function

    <Fact>
    Public Sub ServiceStart_WithDataFolder_ReturnsZero()
        Started()
    End Sub

    <Fact>
    Public Sub ServiceStart_WithMissingFolder_Returns1()
        ' The base file is checked first, so a missing folder gives 1, not 4.
        Assert.Equal(1, New HolEngine().ServiceStart(IO.Path.Combine(sDataPath, "missing"), "key"))
        Assert.Contains("PTBaseData", HolEngine.MessageText(1))
    End Sub

    <Fact>
    Public Sub ServiceStart_WithoutParameters_Returns4()
        ' A unique temporary folder that holds only PTBaseData.csv; Finally removes it even when
        ' the assertion fails.
        Dim sDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "holtest" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(sDir)
        Try
            IO.File.Copy(IO.Path.Combine(sDataPath, "PTBaseData.csv"), IO.Path.Combine(sDir, "PTBaseData.csv"))
            Assert.Equal(4, New HolEngine().ServiceStart(sDir, "key"))
        Finally
            IO.Directory.Delete(sDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub GetFields_ListsEveryInputAndOutput()
        Dim sFields As String = ""
        Assert.Equal(0, Started().GetFields(sFields))
        Dim aFields As String() = sFields.Split(";"c)
        Assert.All(aFields, Sub(s) Assert.Matches("^[IO]_[A-Z]", s))
        Assert.Equal(aFields.Length, aFields.Distinct().Count())
        For Each sName In {"I_Serie", "I_Size", "I_Width", "I_BypWidth", "I_BypPos", "I_Pressure", "I_NoInSeries", "I_Active1", "I_AirRfeAL2", "O_Code", "O_Weight", "O_Price", "O_EtatZL1", "O_PTLen"}
            Assert.Contains(sName, aFields)
        Next
    End Sub

    <Fact>
    Public Sub Calculate_OneExchanger_FollowsWorkerFormulas()
        Dim oEngine As HolEngine = Started()
        ' Width 1200 less a 200 bypass leaves 1000; equal flags run both seasons.
        Assert.Equal(0, oEngine.Calculate("I_Serie=TS;I_Size=600;I_Width=1200;I_BypWidth=200;I_BypPos=1;I_Active1=1;I_Active2=1;" & sWinter & ";" & sSummer))
        Assert.Equal(1, oEngine.NumberOfResults())
        Dim oRes = Result(oEngine, 1)
        Assert.Equal("TS-600", oRes("O_Code"))
        Assert.Equal(1000, Num(oRes, "O_PTLen"))
        ' Face velocity over the width after the bypass × DimF; channel velocity over 0.45 × DimC.
        Assert.Equal(R(1500 / 3600 / (1.0 * 0.6), 2), Num(oRes, "O_VeloZL1"))
        ' 1500 / 3600 / 0.27 ≈ 1.543, raised to 1.4 gives ≈ 1.836, and times 18 gives ≈ 33.
        Assert.Equal(R(0.6 * 30 * (1500 / 3600 / (0.45 * 0.6 * 1.0)) ^ 1.4, 0), Num(oRes, "O_DpatZL1"))
        Assert.InRange(Num(oRes, "O_AirmassZL1"), 1500 * Num(oRes, "O_BaseSpwZL1") - 1.5, 1500 * Num(oRes, "O_BaseSpwZL1") + 1.5)
        Assert.InRange(Num(oRes, "O_EtatZL1"), 40, 95)
        Assert.InRange(Num(oRes, "O_AirTlaZL1"), -10 + Num(oRes, "O_EtafZL1") * 0.32 - 0.02, -10 + Num(oRes, "O_EtafZL1") * 0.32 + 0.02)
        ' 0.4167 / 0.12 ≈ 3.472, rounded to 3.47.
        Dim dBypVelo As Double = R(1500 / 3600 / (0.2 * 0.6), 2)
        Assert.Equal(dBypVelo, Num(oRes, "O_BypVelZL1"))
        ' 5.21 + 7.22 ≈ 12.43, rounded to 12.
        Assert.Equal(R(1.5 * dBypVelo + 0.6 * dBypVelo ^ 2, 0), Num(oRes, "O_BypDpaZL1"))
        ' Water taken out of the stream that condenses, inlet less outlet: winter exhaust, summer supply.
        Assert.Equal(Num(oRes, "O_AirXgeAL1") - Num(oRes, "O_AirXgaAL1"), Num(oRes, "O_Water1"), 3)
        Assert.Equal(Num(oRes, "O_AirXgeZL2") - Num(oRes, "O_AirXgaZL2"), Num(oRes, "O_Water2"), 3)
        ' Two packets of 500 mm: (7 + 5 × 4) × 2; price 350 + 900 per metre.
        Assert.Equal(54, Num(oRes, "O_Weight"))
        Assert.Equal(1250, Num(oRes, "O_Price"))
    End Sub

    <Fact>
    Public Sub Calculate_WithoutSize_GivesOneResultPerSize()
        Dim oEngine As HolEngine = Started()
        ' With no size, each TST row gives a result, in file order.
        Assert.Equal(0, oEngine.Calculate("I_Serie=TST;I_Width=1000;I_Active1=1;" & sWinter))
        Assert.Equal(3, oEngine.NumberOfResults())
        Assert.Equal({"TST-600", "TST-800", "TST-1000"}, Enumerable.Range(1, 3).Select(Function(i) Result(oEngine, i)("O_Code")))
    End Sub

    <Fact>
    Public Sub Calculate_WinterOnly_FreezingExhaustLeavesSaturated()
        Dim oEngine As HolEngine = Started()
        ' Using −25 instead of −10 makes the exhaust freeze.
        Assert.Equal(0, oEngine.Calculate("I_Serie=TS;I_Size=600;I_Width=1000;I_Active1=1;" & sWinter.Replace("I_AirTleZL1=-10", "I_AirTleZL1=-25")))
        Dim oRes = Result(oEngine, 1)
        ' In winter only, the summer supply stream stays at 0.
        Assert.Equal(0, Num(oRes, "O_EtatZL2"))
        Assert.Equal(0, Num(oRes, "O_AirflowZL2"))
        Assert.True(Num(oRes, "O_AirTlaAL1") < 0)
        Assert.Equal(100, Num(oRes, "O_AirRfaAL1"))
    End Sub

    <Fact>
    Public Sub Calculate_SummerOnly_WetEfficiencyMatchesOutlet()
        Dim oEngine As HolEngine = Started()
        ' Only IActive2 is set, so Summer mode runs.
        Assert.Equal(0, oEngine.Calculate("I_Serie=TS;I_Size=600;I_Width=1000;I_Active2=1;" & sSummer))
        Dim oRes = Result(oEngine, 1)
        Assert.Equal(0, Num(oRes, "O_EtatZL1"))
        Assert.Equal(0, Num(oRes, "O_AirflowZL1"))
        Assert.True(Num(oRes, "O_WaterM2") > 0)
        Assert.InRange(Num(oRes, "O_AirTlaZL2"), 32 - Num(oRes, "O_EtafZL2") * 0.08 - 0.02, 32 - Num(oRes, "O_EtafZL2") * 0.08 + 0.02)
    End Sub

    <Fact>
    Public Sub Calculate_BeforeStart_Returns10()
        Assert.Equal(10, New HolEngine().Calculate("I_Serie=TS"))
    End Sub

    <Theory>
    <InlineData("I_Serie=TS;I_Size=600;I_Nothing=1", 11)>
    <InlineData("I_Serie=TS;I_Size=600;I_Width=abc", 12)>
    <InlineData("I_Serie=XX", 13)>
    <InlineData("I_Serie=TS;I_Size=700", 14)>
    Public Sub Calculate_BadInput_ReturnsCode(sData As String, iCode As Integer)
        Dim oEngine As HolEngine = Started()
        Assert.Equal(iCode, oEngine.Calculate(sData))
        ' Calculate clears its list first, so each failing code leaves no results.
        Assert.Equal(0, oEngine.NumberOfResults())
        Assert.NotEqual("", HolEngine.MessageText(iCode))
    End Sub

    <Fact>
    Public Sub Calculate_UnexpectedException_Returns9999WithMessage()
        Dim oEngine As HolEngine = Started()
        ' 1e10 parses as a double but overflows INoInSeries, an Integer, so the exception path
        ' runs.
        Assert.Equal(9999, oEngine.Calculate("I_Serie=TS;I_Size=600;I_Width=1000;I_NoInSeries=1e10;" & sWinter))
        Assert.NotEqual("", oEngine.SystemMessage)
    End Sub

    <Fact>
    Public Sub GetResult_OutOfRange_Returns15()
        Dim oEngine As HolEngine = Started()
        Assert.Equal(0, oEngine.Calculate("I_Serie=TS;I_Size=600;I_Width=1000;I_Active1=1;" & sWinter))
        ' Only one result exists, so number 2 is out of range.
        Assert.Equal(15, oEngine.GetResult(2, ""))
    End Sub

End Class
