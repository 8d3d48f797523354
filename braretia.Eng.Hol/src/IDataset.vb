''' <summary>
''' One exchanger's inputs (I) and results (O). The field names are "I_"/"O_" + the member name
''' without its leading letter; CounterFlowWorker reads the I members and writes the O members.
''' </summary>
Public Interface IDataset
    ''' <summary>
    ''' Compared with PTBaseData.Family in Calculate; the default "" from ReadInput matches no
    ''' family, giving code 13.
    ''' </summary>
    Property ISerie As String
    ''' <summary>
    ''' Left at "" it gives one result per size of the series; otherwise it must equal a Size in
    ''' that series, or Calculate returns 14.
    ''' </summary>
    Property ISize As String
    ''' <summary>
    ''' Passed to Work as its width; in the tests, 1200 with a 200 bypass gives O_PTLen 1000 and
    ''' face velocity taken over 1.0.
    ''' </summary>
    Property IWidth As Double
    ''' <summary>
    ''' The tests divide the airflow by this width times DimC: 200 and 600 give 1500 / 3600 / (0.2 ×
    ''' 0.6) ≈ 3.47 in O_BypVelZL1.
    ''' </summary>
    Property IBypWidth As Double
    ''' <summary>
    ''' Calculate copies it unchanged to OBypPos before Work runs.
    ''' </summary>
    Property IBypPos As Integer
    ''' <summary>
    ''' ReadInput defaults this to 101325 when the input omits it.
    ''' </summary>
    Property IPressure As Double
    ''' <summary>
    ''' Defaults to 1 and multiplies the price; being an Integer, a parsed 1e10 overflows in
    ''' Convert.ChangeType and Calculate returns 9999.
    ''' </summary>
    Property INoInSeries As Integer
    ''' <summary>
    ''' ReadInput defaults this to 2 and IBaseDens to 1.2; Calculate does not pass either to Work as
    ''' an argument, only inside the dataset given as its last argument.
    ''' </summary>
    Property IBaseMode As Integer
    Property IBaseDens As Double
    ''' <summary>
    ''' Together with IActive2 it picks the mode: unequal flags give Winter when this one is 1 and
    ''' Summer otherwise, and equal flags, both 0 included, give Both.
    ''' </summary>
    Property IActive1 As Integer
    Property IActive2 As Integer
    ''' <summary>
    ''' These twelve inputs reach Work in the order ZL1 flow, Tle, Rfe, then AL1, ZL2 and AL2; the
    ''' tests feed suffix 1 for winter and suffix 2 for summer.
    ''' </summary>
    Property IAirflowZL1 As Double
    Property IAirflowAL1 As Double
    Property IAirflowZL2 As Double
    Property IAirflowAL2 As Double
    Property IAirTleZL1 As Double
    Property IAirTleAL1 As Double
    Property IAirTleZL2 As Double
    Property IAirTleAL2 As Double
    Property IAirRfeZL1 As Double
    Property IAirRfeAL1 As Double
    Property IAirRfeZL2 As Double
    Property IAirRfeAL2 As Double
    ''' <summary>
    ''' Calculate sets this after Work as Family &amp; "-" &amp; Size, so TS and 600 give "TS-600".
    ''' </summary>
    Property OCode As String
    Property OSerie As String
    Property OCalc As Integer
    Property ODpafZL1 As Double
    Property ODpafAL1 As Double
    Property ODpafZL2 As Double
    Property ODpafAL2 As Double
    Property ODPN21 As Double
    Property ODPN11 As Double
    Property ODPN22 As Double
    Property ODPN12 As Double
    ''' <summary>
    ''' The tests expect round(FactorDP × 30 × v^1.4), with v = flow / 3600 / (0.45 × DimC in m ×
    ''' width in m): 0.6 × 30 × 1.543^1.4 ≈ 33 for 1500 over 1.0 of TS-600.
    ''' </summary>
    Property ODpatZL1 As Double
    Property ODpatAL1 As Double
    Property ODpatZL2 As Double
    Property ODpatAL2 As Double
    ''' <summary>
    ''' The tests expect flow / 3600 over the width after the bypass times DimF, to 2 decimals: 1500
    ''' / 3600 / (1.0 × 0.6) gives 0.69.
    ''' </summary>
    Property OVeloZL1 As Double
    Property OVeloAL1 As Double
    Property OVeloZL2 As Double
    Property OVeloAL2 As Double
    ''' <summary>
    ''' The tests expect 0 for a stream of an inactive season and between 40 and 95 for the active
    ''' winter supply.
    ''' </summary>
    Property OEtatZL1 As Double
    Property OEtatAL1 As Double
    Property OEtatZL2 As Double
    Property OEtatAL2 As Double
    ''' <summary>
    ''' In the tests the outlet temperature moves by this percentage of the inlet difference: −10 +
    ''' Etaf × 0.32 for the 32 between −10 and 22 in winter, and 32 − Etaf × 0.08 in summer.
    ''' </summary>
    Property OEtafZL1 As Double
    Property OEtafAL1 As Double
    Property OEtafZL2 As Double
    Property OEtafAL2 As Double
    Property OPSenZL1 As Double
    Property OPSenAL1 As Double
    Property OPSenZL2 As Double
    Property OPSenAL2 As Double
    Property OPLatZL1 As Double
    Property OPLatAL1 As Double
    Property OPLatZL2 As Double
    Property OPLatAL2 As Double
    Property OPTotZL1 As Double
    Property OPTotAL1 As Double
    Property OPTotZL2 As Double
    Property OPTotAL2 As Double
    ''' <summary>
    ''' The summer-only test expects OWaterM2 above 0.
    ''' </summary>
    Property OWaterM1 As Double
    Property OWaterM2 As Double
    ''' <summary>
    ''' The tests expect 0 for both streams of the season that is not active.
    ''' </summary>
    Property OAirflowZL1 As Double
    Property OAirflowAL1 As Double
    ''' <summary>
    ''' The tests expect the input flow times OBaseSpw of the same stream, within 1.5.
    ''' </summary>
    Property OAirmassZL1 As Double
    Property OAirmassAL1 As Double
    ''' <summary>
    ''' In the −25 winter test the exhaust leaves below 0 with this value at 100.
    ''' </summary>
    Property OAirRfaZL1 As Double
    Property OAirRfaAL1 As Double
    Property OAirTlaZL1 As Double
    Property OAirTlaAL1 As Double
    Property OAirTleZL1 As Double
    Property OAirTleAL1 As Double
    Property OAirRfeZL1 As Double
    Property OAirRfeAL1 As Double
    Property OBaseSpwZL1 As Double
    Property OBaseSpwAL1 As Double
    Property OAirTfrz1 As Double
    Property OAirXgaZL1 As Double
    Property OAirXgaAL1 As Double
    Property OAirXgeZL1 As Double
    Property OAirXgeAL1 As Double
    Property OAirEneZL1 As Double
    Property OAirEneAL1 As Double
    Property OAirEnaZL1 As Double
    Property OAirEnaAL1 As Double
    ''' <summary>
    ''' The tests expect exhaust inlet minus outlet, OAirXgeAL1 − OAirXgaAL1, to 3 decimals.
    ''' </summary>
    Property OWater1 As Double
    Property OAirflowZL2 As Double
    Property OAirflowAL2 As Double
    Property OAirmassZL2 As Double
    Property OAirmassAL2 As Double
    Property OAirRfaZL2 As Double
    Property OAirRfaAL2 As Double
    Property OAirTlaZL2 As Double
    Property OAirTlaAL2 As Double
    Property OAirTleZL2 As Double
    Property OAirTleAL2 As Double
    Property OAirRfeZL2 As Double
    Property OAirRfeAL2 As Double
    Property OBaseSpwZL2 As Double
    Property OBaseSpwAL2 As Double
    Property OAirTfrz2 As Double
    Property OAirXgaZL2 As Double
    Property OAirXgaAL2 As Double
    Property OAirXgeZL2 As Double
    Property OAirXgeAL2 As Double
    Property OAirEneZL2 As Double
    Property OAirEneAL2 As Double
    Property OAirEnaZL2 As Double
    Property OAirEnaAL2 As Double
    ''' <summary>
    ''' The tests expect supply inlet minus outlet, OAirXgeZL2 − OAirXgaZL2, to 3 decimals.
    ''' </summary>
    Property OWater2 As Double
    ''' <summary>
    ''' Holds IBypPos as Calculate copied it.
    ''' </summary>
    Property OBypPos As Integer
    Property OBypWidth As Double
    ''' <summary>
    ''' The tests expect BYPPAK2 × v + BYPPAK3 × v², rounded to a whole number: 1.5 × 3.47 + 0.6 ×
    ''' 3.47² ≈ 12.
    ''' </summary>
    Property OBypDpaZL1 As Double
    Property OBypDpaAL1 As Double
    Property OBypDpaZL2 As Double
    Property OBypDpaAL2 As Double
    Property OBypVelZL1 As Double
    Property OBypVelAL1 As Double
    Property OBypVelZL2 As Double
    Property OBypVelAL2 As Double
    Property OBypTorq As Double
    Property OReciTorq As Double
    Property OCasLen As Double
    Property OPTSize As Double
    ''' <summary>
    ''' Calculate reads this after Work to price the result; the tests expect 1000 for width 1200
    ''' less a 200 bypass.
    ''' </summary>
    Property OPTLen As Double
    Property OPTLThkMM As Double
    Property OPTLamMM As Double
    Property OPTLam As Double
    Property OPTDiag As Double
    Property OPTDimA As Double
    Property OPTDimB As Double
    Property OPTDimC As Double
    Property OPTDimD As Double
    Property OPTDimE As Double
    ''' <summary>
    ''' The tests expect 54 for two 500 packets of TS-600, built from KgAt100 7 and KgAt200 12.
    ''' </summary>
    Property OWeight As Double
    ''' <summary>
    ''' Calculate writes this after Work as (PriceBase + PricePerM × OPTLen / 1000) × INoInSeries,
    ''' rounded to 2 decimals with halves away from zero.
    ''' </summary>
    Property OPrice As Double
End Interface

''' <summary>
''' The IDataset HolEngine creates for each result.
''' </summary>
Friend Class Dataset
    Implements IDataset
    ''' <summary>
    ''' Plain auto-properties: a new Dataset holds Nothing in its strings and 0 in its numbers until
    ''' ReadInput sets the defaults and parsed fields.
    ''' </summary>
    Public Property ISerie As String Implements IDataset.ISerie
    Public Property ISize As String Implements IDataset.ISize
    Public Property IWidth As Double Implements IDataset.IWidth
    Public Property IBypWidth As Double Implements IDataset.IBypWidth
    Public Property IBypPos As Integer Implements IDataset.IBypPos
    Public Property IPressure As Double Implements IDataset.IPressure
    Public Property INoInSeries As Integer Implements IDataset.INoInSeries
    Public Property IBaseMode As Integer Implements IDataset.IBaseMode
    Public Property IBaseDens As Double Implements IDataset.IBaseDens
    Public Property IActive1 As Integer Implements IDataset.IActive1
    Public Property IActive2 As Integer Implements IDataset.IActive2
    Public Property IAirflowZL1 As Double Implements IDataset.IAirflowZL1
    Public Property IAirflowAL1 As Double Implements IDataset.IAirflowAL1
    Public Property IAirflowZL2 As Double Implements IDataset.IAirflowZL2
    Public Property IAirflowAL2 As Double Implements IDataset.IAirflowAL2
    Public Property IAirTleZL1 As Double Implements IDataset.IAirTleZL1
    Public Property IAirTleAL1 As Double Implements IDataset.IAirTleAL1
    Public Property IAirTleZL2 As Double Implements IDataset.IAirTleZL2
    Public Property IAirTleAL2 As Double Implements IDataset.IAirTleAL2
    Public Property IAirRfeZL1 As Double Implements IDataset.IAirRfeZL1
    Public Property IAirRfeAL1 As Double Implements IDataset.IAirRfeAL1
    Public Property IAirRfeZL2 As Double Implements IDataset.IAirRfeZL2
    Public Property IAirRfeAL2 As Double Implements IDataset.IAirRfeAL2
    Public Property OCode As String Implements IDataset.OCode
    ''' <summary>
    ''' Calculate does not write this; GetResult prints it as an empty value while it is Nothing.
    ''' </summary>
    Public Property OSerie As String Implements IDataset.OSerie
    Public Property OCalc As Integer Implements IDataset.OCalc
    Public Property ODpafZL1 As Double Implements IDataset.ODpafZL1
    Public Property ODpafAL1 As Double Implements IDataset.ODpafAL1
    Public Property ODpafZL2 As Double Implements IDataset.ODpafZL2
    Public Property ODpafAL2 As Double Implements IDataset.ODpafAL2
    Public Property ODPN21 As Double Implements IDataset.ODPN21
    Public Property ODPN11 As Double Implements IDataset.ODPN11
    Public Property ODPN22 As Double Implements IDataset.ODPN22
    Public Property ODPN12 As Double Implements IDataset.ODPN12
    Public Property ODpatZL1 As Double Implements IDataset.ODpatZL1
    Public Property ODpatAL1 As Double Implements IDataset.ODpatAL1
    Public Property ODpatZL2 As Double Implements IDataset.ODpatZL2
    Public Property ODpatAL2 As Double Implements IDataset.ODpatAL2
    Public Property OVeloZL1 As Double Implements IDataset.OVeloZL1
    Public Property OVeloAL1 As Double Implements IDataset.OVeloAL1
    Public Property OVeloZL2 As Double Implements IDataset.OVeloZL2
    Public Property OVeloAL2 As Double Implements IDataset.OVeloAL2
    Public Property OEtatZL1 As Double Implements IDataset.OEtatZL1
    Public Property OEtatAL1 As Double Implements IDataset.OEtatAL1
    Public Property OEtatZL2 As Double Implements IDataset.OEtatZL2
    Public Property OEtatAL2 As Double Implements IDataset.OEtatAL2
    Public Property OEtafZL1 As Double Implements IDataset.OEtafZL1
    Public Property OEtafAL1 As Double Implements IDataset.OEtafAL1
    Public Property OEtafZL2 As Double Implements IDataset.OEtafZL2
    Public Property OEtafAL2 As Double Implements IDataset.OEtafAL2
    Public Property OPSenZL1 As Double Implements IDataset.OPSenZL1
    Public Property OPSenAL1 As Double Implements IDataset.OPSenAL1
    Public Property OPSenZL2 As Double Implements IDataset.OPSenZL2
    Public Property OPSenAL2 As Double Implements IDataset.OPSenAL2
    Public Property OPLatZL1 As Double Implements IDataset.OPLatZL1
    Public Property OPLatAL1 As Double Implements IDataset.OPLatAL1
    Public Property OPLatZL2 As Double Implements IDataset.OPLatZL2
    Public Property OPLatAL2 As Double Implements IDataset.OPLatAL2
    Public Property OPTotZL1 As Double Implements IDataset.OPTotZL1
    Public Property OPTotAL1 As Double Implements IDataset.OPTotAL1
    Public Property OPTotZL2 As Double Implements IDataset.OPTotZL2
    Public Property OPTotAL2 As Double Implements IDataset.OPTotAL2
    Public Property OWaterM1 As Double Implements IDataset.OWaterM1
    Public Property OWaterM2 As Double Implements IDataset.OWaterM2
    Public Property OAirflowZL1 As Double Implements IDataset.OAirflowZL1
    Public Property OAirflowAL1 As Double Implements IDataset.OAirflowAL1
    Public Property OAirmassZL1 As Double Implements IDataset.OAirmassZL1
    Public Property OAirmassAL1 As Double Implements IDataset.OAirmassAL1
    Public Property OAirRfaZL1 As Double Implements IDataset.OAirRfaZL1
    Public Property OAirRfaAL1 As Double Implements IDataset.OAirRfaAL1
    Public Property OAirTlaZL1 As Double Implements IDataset.OAirTlaZL1
    Public Property OAirTlaAL1 As Double Implements IDataset.OAirTlaAL1
    Public Property OAirTleZL1 As Double Implements IDataset.OAirTleZL1
    Public Property OAirTleAL1 As Double Implements IDataset.OAirTleAL1
    Public Property OAirRfeZL1 As Double Implements IDataset.OAirRfeZL1
    Public Property OAirRfeAL1 As Double Implements IDataset.OAirRfeAL1
    Public Property OBaseSpwZL1 As Double Implements IDataset.OBaseSpwZL1
    Public Property OBaseSpwAL1 As Double Implements IDataset.OBaseSpwAL1
    Public Property OAirTfrz1 As Double Implements IDataset.OAirTfrz1
    Public Property OAirXgaZL1 As Double Implements IDataset.OAirXgaZL1
    Public Property OAirXgaAL1 As Double Implements IDataset.OAirXgaAL1
    Public Property OAirXgeZL1 As Double Implements IDataset.OAirXgeZL1
    Public Property OAirXgeAL1 As Double Implements IDataset.OAirXgeAL1
    Public Property OAirEneZL1 As Double Implements IDataset.OAirEneZL1
    Public Property OAirEneAL1 As Double Implements IDataset.OAirEneAL1
    Public Property OAirEnaZL1 As Double Implements IDataset.OAirEnaZL1
    Public Property OAirEnaAL1 As Double Implements IDataset.OAirEnaAL1
    Public Property OWater1 As Double Implements IDataset.OWater1
    Public Property OAirflowZL2 As Double Implements IDataset.OAirflowZL2
    Public Property OAirflowAL2 As Double Implements IDataset.OAirflowAL2
    Public Property OAirmassZL2 As Double Implements IDataset.OAirmassZL2
    Public Property OAirmassAL2 As Double Implements IDataset.OAirmassAL2
    Public Property OAirRfaZL2 As Double Implements IDataset.OAirRfaZL2
    Public Property OAirRfaAL2 As Double Implements IDataset.OAirRfaAL2
    Public Property OAirTlaZL2 As Double Implements IDataset.OAirTlaZL2
    Public Property OAirTlaAL2 As Double Implements IDataset.OAirTlaAL2
    Public Property OAirTleZL2 As Double Implements IDataset.OAirTleZL2
    Public Property OAirTleAL2 As Double Implements IDataset.OAirTleAL2
    Public Property OAirRfeZL2 As Double Implements IDataset.OAirRfeZL2
    Public Property OAirRfeAL2 As Double Implements IDataset.OAirRfeAL2
    Public Property OBaseSpwZL2 As Double Implements IDataset.OBaseSpwZL2
    Public Property OBaseSpwAL2 As Double Implements IDataset.OBaseSpwAL2
    Public Property OAirTfrz2 As Double Implements IDataset.OAirTfrz2
    Public Property OAirXgaZL2 As Double Implements IDataset.OAirXgaZL2
    Public Property OAirXgaAL2 As Double Implements IDataset.OAirXgaAL2
    Public Property OAirXgeZL2 As Double Implements IDataset.OAirXgeZL2
    Public Property OAirXgeAL2 As Double Implements IDataset.OAirXgeAL2
    Public Property OAirEneZL2 As Double Implements IDataset.OAirEneZL2
    Public Property OAirEneAL2 As Double Implements IDataset.OAirEneAL2
    Public Property OAirEnaZL2 As Double Implements IDataset.OAirEnaZL2
    Public Property OAirEnaAL2 As Double Implements IDataset.OAirEnaAL2
    Public Property OWater2 As Double Implements IDataset.OWater2
    ''' <summary>
    ''' Calculate fills this from IBypPos before Work runs.
    ''' </summary>
    Public Property OBypPos As Integer Implements IDataset.OBypPos
    Public Property OBypWidth As Double Implements IDataset.OBypWidth
    Public Property OBypDpaZL1 As Double Implements IDataset.OBypDpaZL1
    Public Property OBypDpaAL1 As Double Implements IDataset.OBypDpaAL1
    Public Property OBypDpaZL2 As Double Implements IDataset.OBypDpaZL2
    Public Property OBypDpaAL2 As Double Implements IDataset.OBypDpaAL2
    Public Property OBypVelZL1 As Double Implements IDataset.OBypVelZL1
    Public Property OBypVelAL1 As Double Implements IDataset.OBypVelAL1
    Public Property OBypVelZL2 As Double Implements IDataset.OBypVelZL2
    Public Property OBypVelAL2 As Double Implements IDataset.OBypVelAL2
    Public Property OBypTorq As Double Implements IDataset.OBypTorq
    Public Property OReciTorq As Double Implements IDataset.OReciTorq
    Public Property OCasLen As Double Implements IDataset.OCasLen
    Public Property OPTSize As Double Implements IDataset.OPTSize
    ''' <summary>
    ''' Calculate reads this back for the price after Work returns.
    ''' </summary>
    Public Property OPTLen As Double Implements IDataset.OPTLen
    Public Property OPTLThkMM As Double Implements IDataset.OPTLThkMM
    Public Property OPTLamMM As Double Implements IDataset.OPTLamMM
    Public Property OPTLam As Double Implements IDataset.OPTLam
    Public Property OPTDiag As Double Implements IDataset.OPTDiag
    Public Property OPTDimA As Double Implements IDataset.OPTDimA
    Public Property OPTDimB As Double Implements IDataset.OPTDimB
    Public Property OPTDimC As Double Implements IDataset.OPTDimC
    Public Property OPTDimD As Double Implements IDataset.OPTDimD
    Public Property OPTDimE As Double Implements IDataset.OPTDimE
    Public Property OWeight As Double Implements IDataset.OWeight
    ''' <summary>
    ''' Calculate assigns this after Work, so any value Work leaves here is replaced.
    ''' </summary>
    Public Property OPrice As Double Implements IDataset.OPrice
End Class
