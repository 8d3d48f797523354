''' <summary>
''' Rates a plate heat exchanger for two air streams, for one season or both. Work reads geometry
''' from a PTBaseData record and MAXP from a dictionary, then runs CalcWinter and/or CalcSummer
''' according to CalcMode, and CreateResult passes the results through Helper.RMe into the IDataset.
''' The season subs work out inlet air states, flows, heat-capacity rates, a Nusselt-based heat
''' transfer coefficient, effectiveness and outlet temperatures. A condensation branch then uses the
''' shared helper functions to find a wet outlet temperature. All values live in instance fields:
''' suffix W is winter, suffix S is summer, and the prefixes dS and dE mark the two streams.
''' CreateResult reads both seasons whatever mode ran, and nothing resets the fields, so a skipped
''' season reports zeros on a fresh instance or the previous call's values on a reused one.
''' </summary>
Public Class CounterFlowWorker

#Region "Consts"

    'Konstanter for formel for beregning av partialtrykk av vanndamp
    Dim dKb1 As Double = 20.82648355
    ''' <summary>
    ''' Together with dKb1, these are the coefficients of the saturation-pressure expression that
    ''' the season subs use when the Celsius temperature is above 0. The result is dPressureP times
    ''' 10 raised to the expression, so it scales with the pressure argument.
    ''' </summary>
    Dim dKb2 As Double = 2948.997118
    Dim dKb3 As Double = 5.02808
    Dim dKb4 As Double = 29811.33781
    Dim dKb5 As Double = 32.923061
    Dim dKb6 As Double = 25.21934913
    Dim dKb7 As Double = 1302.8503

    'Konstanter for formel for beregning av partialtrykk av vanndamp
    Dim dKs1 As Double = 0.935424358
    ''' <summary>
    ''' Together with dKs1, these replace the dKb set when the Celsius temperature is 0 or below.
    ''' Metningstrykk keeps its own Const copies of both sets and splits at &gt;= 0, so at exactly 0
    ''' °C the in-line formulas and Metningstrykk pick different sets.
    ''' </summary>
    Dim dKs2 As Double = 2484.919038
    Dim dKs3 As Double = 3.56654
    Dim dKs4 As Double = 311.5359305

#End Region

#Region "Vars"
    ''' <summary>
    ''' Filled from PTBaseData at the start of Work: iTabA41 is Type, iTabD40 is DimC, iTabF40 is
    ''' DimF and iTabG40 is FactorDP. Work sets iTabA1 to 0, so as called from Work the iTabA1 &gt;=
    ''' 80 branch in the season subs is not taken.
    ''' </summary>
    Dim iTabA1 As Integer = 0
    Dim iTabA41 As Integer = 0
    Dim iTabB40 As Integer = 0
    Dim iTabC40 As Integer = 0
    Dim iTabD40 As Integer = 0
    Dim iTabE40 As Integer = 0
    Dim iTabF40 As Integer = 0

    ''' <summary>
    ''' A Double despite its prefix, because it holds FactorDP, which multiplies every pressure-drop
    ''' result in both seasons.
    ''' </summary>
    Dim iTabG40 As Double = 0
    ''' <summary>
    ''' Scratch values shared by both season subs and reused with different meanings: first a width
    ''' deduction, then a factor on phi, then a factor on the wet pressure drop. Each use must
    ''' assign them before reading.
    ''' </summary>
    Dim dHelp1 As Double = 0
    Dim dHelp2 As Double = 0
#Region "dSTempC"
    ''' <summary>
    ''' Condensation flags. Within a season each dS/dE pair is set equal: winter derives both from
    ''' the dE stream's dew point, summer from the dS stream's.
    ''' </summary>
    Dim bSCondDewPointW As Boolean
    Dim bSLargeAmountCondensateW As Boolean
    Dim bSCapNonCondensingW As Boolean
#End Region
#Region "dETempC"
    Dim bECondDewPointW As Boolean
    Dim bELargeAmountCondensateW As Boolean
    Dim bECapNonCondensingW As Boolean
#End Region

#Region "dSTempC"
    Dim bSCondDewPointS As Boolean
    Dim bSLargeAmountCondensateS As Boolean
    Dim bSCapNonCondensingS As Boolean
#End Region
#Region "dETempC"
    Dim bECondDewPointS As Boolean
    Dim bELargeAmountCondensateS As Boolean
    Dim bECapNonCondensingS As Boolean
#End Region


#Region "dSStdAir"
    ''' <summary>
    ''' Winter results, written by CalcWinter and read by CreateResult. The dS prefix feeds the ZL
    ''' outputs and dE feeds the AL outputs. Each field keeps its last value until CalcWinter runs
    ''' again.
    ''' </summary>
    Dim dSStdAirW As Double
#End Region
#Region "dEStdAir"
    Dim dEStdAirW As Double
#End Region
#Region "dETempC"
    Dim dETempCW As Double
#End Region
#Region "dSTempC"
    Dim dSTempCW As Double
#End Region
#Region "dETempK"
    Dim dETempKW As Double
#End Region
#Region "dSTempK"
    Dim dSTempKW As Double
#End Region
#Region "dEPDM"
    Dim dEPDMW As Double
#End Region
#Region "dSPDM"
    Dim dSPDMW As Double
#End Region
#Region "dERAirHum"
    Dim dERAirHumW As Double
#End Region
#Region "dSRAirHum"
    Dim dSRAirHumW As Double
#End Region
#Region "dEWaterVC"
    Dim dEWaterVCW As Double
#End Region
#Region "dSWaterVC"
    Dim dSWaterVCW As Double
#End Region
#Region "dEEnthalpy"
    Dim dEEnthalpyW As Double
#End Region
#Region "dSEnthalpy"
    Dim dSEnthalpyW As Double
#End Region
#Region "dEAirDensity"
    Dim dEAirDensityW As Double
#End Region
#Region "dSAirDensity"
    Dim dSAirDensityW As Double
#End Region
#Region "dEAirFlow"
    Dim dEAirFlowW As Double
#End Region
#Region "dSAirFlow"
    Dim dSAirFlowW As Double
#End Region
#Region "dEMassesstromtot"
    Dim dEMassesstromtotW As Double
#End Region
#Region "dSMassesstromtot"
    Dim dSMassesstromtotW As Double
#End Region
#Region "dEPowerDry"
    Dim dEPowerDryW As Double
#End Region
#Region "dSPowerDry"
    Dim dSPowerDryW As Double
#End Region
#Region "dEMassflow"
    Dim dEMassFlowW As Double
#End Region
#Region "dSMassflow"
    Dim dSMassFlowW As Double
#End Region
#Region "dEHeatcapacity"
    Dim dEHeatCapacityW As Double
#End Region
#Region "dSHeatcapacity"
    Dim dSHeatCapacityW As Double
#End Region
#Region "dEHeatcapacitypower"
    Dim dEHeatCapacityPowerW As Double
#End Region
#Region "dSHeatcapacitypower"
    Dim dSHeatCapacityPowerW As Double
#End Region
#Region "dEAirSpeed90"
    Dim dEAirSpeed90W As Double
#End Region
#Region "dSAirSpeed90"
    Dim dSAirSpeed90W As Double
#End Region
#Region "dEAirSpeed45"
    Dim dEAirSpeed45W As Double
#End Region
#Region "dSAirSpeed45"
    Dim dSAirSpeed45W As Double
#End Region
#Region "dEAirSpeedOld"
    Dim dEAirSpeedOldW As Double
#End Region
#Region "dSAirSpeedOld"
    Dim dSAirSpeedOldW As Double
#End Region

#Region "dEAIRVelocityPWT"
    Dim dEAIRVelocityPWTW As Double
#End Region
#Region "dSAIRVelocityPWT"
    Dim dSAIRVelocityPWTW As Double
#End Region

#Region "dEDHydr"
    Dim dEDHydrW As Double
#End Region
#Region "dSDHydr"
    Dim dSDHydrW As Double
#End Region
#Region "dELDHydr"
    Dim dELDHydrW As Double
#End Region
#Region "dSLDHydr"
    Dim dSLDHydrW As Double
#End Region
#Region "dEK"
    Dim dEKW As Double
#End Region
#Region "dSK"
    Dim dSKW As Double
#End Region
#Region "dETempValue"
    Dim dETempValueW As Double
#End Region
#Region "dSTempValue"
    Dim dSTempValueW As Double
#End Region
#Region "dEDensity"
    Dim dEDensityW As Double
#End Region
#Region "dSDensity"
    Dim dSDensityW As Double
#End Region
#Region "dEPrandtl"
    Dim dEPrandtlW As Double
#End Region
#Region "dSPrandtl"
    Dim dSPrandtlW As Double
#End Region
#Region "dEReynolds"
    Dim dEReynoldsW As Double
#End Region
#Region "dSReynolds"
    Dim dSReynoldsW As Double
#End Region
#Region "dEBFactor"
    Dim dEBFactorW As Double
#End Region
#Region "dSBFactor"
    Dim dSBFactorW As Double
#End Region
#Region "dEFactor"
    Dim dEFactorW As Double
#End Region
#Region "dSFactor"
    Dim dSFactorW As Double
#End Region
#Region "dENulam"
    Dim dENulamW As Double
#End Region
#Region "dSNulam"
    Dim dSNulamW As Double
#End Region
#Region "dENuturb"
    Dim dENuturbW As Double
#End Region
#Region "dSNuturb"
    Dim dSNuturbW As Double
#End Region
#Region "dENusselt"
    Dim dENusseltW As Double
#End Region
#Region "dSNusselt"
    Dim dSNusseltW As Double
#End Region
#Region "dEAirKinematic"
    Dim dEAirKinematicW As Double
#End Region
#Region "dSAirKinematic"
    Dim dSAirKinematicW As Double
#End Region
#Region "dEAirConductivity"
    Dim dEAirConductivityW As Double
#End Region
#Region "dSAirConductivity"
    Dim dSAirConductivityW As Double
#End Region


#Region "dEHeatTransfer"
    Dim dEHeatTransferW As Double
#End Region
#Region "dSHeatTransfer"
    Dim dSHeatTransferW As Double
#End Region
#Region "dEHeatTransmittance"
    Dim dEHeatTransmittanceW As Double
#End Region
#Region "dSHeatTransmittance"
    Dim dSHeatTransmittanceW As Double
#End Region
#Region "dENTU"
    Dim dENTUW As Double
#End Region
#Region "dSNTU"
    Dim dSNTUW As Double
#End Region
#Region "dER"
    Dim dERW As Double
#End Region
#Region "dSR"
    Dim dSRW As Double
#End Region
#Region "dEPHI"
    Dim dEPHIW As Double
#End Region
#Region "dSPHI"
    Dim dSPHIW As Double
#End Region
#Region "dEOpChar"
    Dim dEOpCharW As Double
#End Region
#Region "dSOpChar"
    Dim dSOpCharW As Double
#End Region
#Region "dEEfficiency"
    Dim dEEfficiencyW As Double
#End Region
#Region "dSEfficiency"
    Dim dSEfficiencyW As Double
#End Region


#Region "dEOutletTempC"
    Dim dEOutletTempCW As Double
#End Region
#Region "dSOutletTempC"
    Dim dSOutletTempCW As Double
#End Region
#Region "dEOutletTempK"
    Dim dEOutletTempKW As Double
#End Region
#Region "dSOutletTempK"
    Dim dSOutletTempKW As Double
#End Region
#Region "dEPDM2"
    Dim dEPDM2W As Double
#End Region
#Region "dSPDM2"
    Dim dSPDM2W As Double
#End Region
#Region "dESaturatedWater"
    Dim dESaturatedWaterW As Double
#End Region
#Region "dSSaturatedWater"
    Dim dSSaturatedWaterW As Double
#End Region
#Region "dEWaterContent"
    Dim dEWaterContentW As Double
#End Region
#Region "dSWaterContent"
    Dim dSWaterContentW As Double
#End Region
#Region "dEDryEnthalpy"
    Dim dEDryEnthalpyW As Double
#End Region
#Region "dSDryEnthalpy"
    Dim dSDryEnthalpyW As Double
#End Region
#Region "dERHum"
    Dim dERHumW As Double
#End Region
#Region "dSRHum"
    Dim dSRHumW As Double
#End Region
#Region "dETDryEffect"
    Dim dETDryEffectW As Double
#End Region
#Region "dSTDryEffect"
    Dim dSTDryEffectW As Double
#End Region
#Region "dEPPressure"
    Dim dEPPressureW As Double
#End Region
#Region "dSPPressure"
    Dim dSPPressureW As Double
#End Region


#Region "dEDewTemp"
    Dim dEDewTempW As Double
#End Region
#Region "dSDewTemp"
    Dim dSDewTempW As Double
#End Region


#Region "dETempDiff"
    Dim dETempDiffW As Double
#End Region
#Region "dSTempDiff"
    Dim dSTempDiffW As Double
#End Region

#Region "dEMaxDewDiff"
    Dim dEMaxDewDiffW As Double
#End Region
#Region "dSMaxDewDiff"
    Dim dSMaxDewDiffW As Double
#End Region


#Region "dEOperating"
    Dim dEOperatingW As Double
#End Region
#Region "dSOperating"
    Dim dSOperatingW As Double
#End Region
#Region "dEDegreeExchange"
    Dim dEDegreeExchangeW As Double
#End Region
#Region "dSDegreeExchange"
    Dim dSDegreeExchangeW As Double
#End Region


#Region "dEOutletTempDryC"
    Dim dEOutletTempDryCW As Double
#End Region
#Region "dSOutletTempDryC"
    Dim dSOutletTempDryCW As Double
#End Region
#Region "dEOutletTempDryK"
    Dim dEOutletTempDryKW As Double
#End Region
#Region "dSOutletTempDryK"
    Dim dSOutletTempDryKW As Double
#End Region
#Region "dEOutletTempSaturationPressure"
    Dim dEOutletTempSaturationPressureW As Double
#End Region
#Region "dSOutletTempSaturationPressure"
    Dim dSOutletTempSaturationPressureW As Double
#End Region
#Region "dERHumExit"
    Dim dERHumExitW As Double
#End Region
#Region "dSRHumExit"
    Dim dSRHumExitW As Double
#End Region
#Region "dEHeatCapacityDry"
    Dim dEHeatCapacityDryW As Double
#End Region
#Region "dSHeatCapacityDry"
    Dim dSHeatCapacityDryW As Double
#End Region
#Region "dECondHelp1"
    Dim dECondHelp1W As Double
#End Region
#Region "dSCondHelp1"
    Dim dSCondHelp1W As Double
#End Region
#Region "dECondHelp2"
    Dim dECondHelp2W As Double
#End Region
#Region "dSCondHelp2"
    Dim dSCondHelp2W As Double
#End Region
#Region "dECondHelp3"
    Dim dECondHelp3W As Double
#End Region
#Region "dSCondHelp3"
    Dim dSCondHelp3W As Double
#End Region
#Region "dECondHelpE65"
    Dim dECondHelpE65W As Double
#End Region
#Region "dSCondHelpE65"
    Dim dSCondHelpE65W As Double
#End Region
#Region "dEExchangeMoist"
    Dim dEExchangeMoistW As Double
#End Region
#Region "dSExchangeMoist"
    Dim dSExchangeMoistW As Double
#End Region
#Region "dEOutletTempWet"
    Dim dEOutletTempWetW As Double
#End Region
#Region "dSOutletTempWet"
    Dim dSOutletTempWetW As Double
#End Region
#Region "dEMoistHeatCap"
    Dim dEMoistHeatCapW As Double
#End Region
#Region "dSMoistHeatCap"
    Dim dSMoistHeatCapW As Double
#End Region
#Region "dEWetExitEnthalby"
    Dim dEWetExitEnthalbyW As Double
#End Region
#Region "dSWetExitEnthalby"
    Dim dSWetExitEnthalbyW As Double
#End Region
#Region "dEOutletTemoWetC"
    Dim dEOutletTemoWetCW As Double
#End Region
#Region "dSOutletTemoWetC"
    Dim dSOutletTemoWetCW As Double
#End Region
#Region "dEOutletTempWetK"
    Dim dEOutletTempWetKW As Double
#End Region
#Region "dSOutletTempWetK"
    Dim dSOutletTempWetKW As Double
#End Region
#Region "dESaturationPressureTemp"
    Dim dESaturationPressureTempW As Double
#End Region
#Region "dSSaturationPressureTemp"
    Dim dSSaturationPressureTempW As Double
#End Region
#Region "dEExchangeMoistDegree"
    Dim dEExchangeMoistDegreeW As Double
#End Region
#Region "dSExchangeMoistDegree"
    Dim dSExchangeMoistDegreeW As Double
#End Region
#Region "dESaturationHumidity"
    Dim dESaturationHumidityW As Double
#End Region
#Region "dSSaturationHumidity"
    Dim dSSaturationHumidityW As Double
#End Region
#Region "dEExitTempC"
    Dim dEExitTempCW As Double
#End Region
#Region "dSExitTempC"
    Dim dSExitTempCW As Double
#End Region
#Region "dEExitTempK"
    Dim dEExitTempKW As Double
#End Region
#Region "dSExitTempK"
    Dim dSExitTempKW As Double
#End Region
#Region "dEOperatingVolume"
    Dim dEOperatingVolumeW As Double
#End Region
#Region "dSOperatingVolume"
    Dim dSOperatingVolumeW As Double
#End Region
#Region "dERHumidity"
    Dim dERHumidityW As Double
#End Region
#Region "dSRHumidity"
    Dim dSRHumidityW As Double
#End Region
#Region "dECondensation"
    Dim dECondensationW As Double
#End Region
#Region "dSCondensation"
    Dim dSCondensationW As Double
#End Region
#Region "dEOutletMoisture"
    Dim dEOutletMoistureW As Double
#End Region
#Region "dSOutletMoisture"
    Dim dSOutletMoistureW As Double
#End Region
#Region "dSPressureDropWet"
    Dim dSPressureDropWetW As Double
#End Region
#Region "dEPressureDropWet"
    Dim dEPressureDropWetW As Double
#End Region
#Region "dSPressureDropDry"
    Dim dSPressureDropDryW As Double
#End Region
#Region "dEPressureDropDry"
    Dim dEPressureDropDryW As Double
#End Region
#Region "dSPressureDropNom"
    Dim dSPressureDropNomW As Double
#End Region
#Region "dEPressureDropNom"
    Dim dEPressureDropNomW As Double
#End Region

#End Region
#Region "Vars"

#Region "dSStdAir"
    ''' <summary>
    ''' Summer counterparts of the winter fields, written by CalcSummer. Again dS feeds the ZL
    ''' outputs and dE feeds the AL outputs in CreateResult.
    ''' </summary>
    Dim dSStdAirS As Double
#End Region
#Region "dEStdAir"
    Dim dEStdAirS As Double
#End Region
#Region "dETempC"
    Dim dETempCS As Double
#End Region
#Region "dSTempC"
    Dim dSTempCS As Double
#End Region
#Region "dETempK"
    Dim dETempKS As Double
#End Region
#Region "dSTempK"
    Dim dSTempKS As Double
#End Region
#Region "dEPDM"
    Dim dEPDMS As Double
#End Region
#Region "dSPDM"
    Dim dSPDMS As Double
#End Region
#Region "dERAirHum"
    Dim dERAirHumS As Double
#End Region
#Region "dSRAirHum"
    Dim dSRAirHumS As Double
#End Region
#Region "dEWaterVC"
    Dim dEWaterVCS As Double
#End Region
#Region "dSWaterVC"
    Dim dSWaterVCS As Double
#End Region
#Region "dEEnthalpy"
    Dim dEEnthalpyS As Double
#End Region
#Region "dSEnthalpy"
    Dim dSEnthalpyS As Double
#End Region
#Region "dEAirDensity"
    Dim dEAirDensityS As Double
#End Region
#Region "dSAirDensity"
    Dim dSAirDensityS As Double
#End Region
#Region "dEAirFlow"
    Dim dEAirFlowS As Double
#End Region
#Region "dSAirFlow"
    Dim dSAirFlowS As Double
#End Region
#Region "dEMassesstromtot"
    Dim dEMassesstromtotS As Double
#End Region
#Region "dSMassesstromtot"
    Dim dSMassesstromtotS As Double
#End Region
#Region "dEPowerDry"
    Dim dEPowerDryS As Double
#End Region
#Region "dSPowerDry"
    Dim dSPowerDryS As Double
#End Region
#Region "dEMassflow"
    Dim dEMassFlowS As Double
#End Region
#Region "dSMassflow"
    Dim dSMassFlowS As Double
#End Region
#Region "dEHeatcapacity"
    Dim dEHeatCapacityS As Double
#End Region
#Region "dSHeatcapacity"
    Dim dSHeatCapacityS As Double
#End Region
#Region "dEHeatcapacitypower"
    Dim dEHeatCapacityPowerS As Double
#End Region
#Region "dSHeatcapacitypower"
    Dim dSHeatCapacityPowerS As Double
#End Region
#Region "dEAirSpeed90"
    Dim dEAirSpeed90S As Double
#End Region
#Region "dSAirSpeed90"
    Dim dSAirSpeed90S As Double
#End Region
#Region "dEAirSpeed45"
    Dim dEAirSpeed45S As Double
#End Region
#Region "dSAirSpeed45"
    Dim dSAirSpeed45S As Double
#End Region
#Region "dEAirSpeedOld"
    Dim dEAirSpeedOldS As Double
#End Region
#Region "dSAirSpeedOld"
    Dim dSAirSpeedOldS As Double
#End Region

#Region "dEAIRVelocityPWT"
    Dim dEAIRVelocityPWTS As Double
#End Region
#Region "dSAIRVelocityPWT"
    Dim dSAIRVelocityPWTS As Double
#End Region

#Region "dEDHydr"
    Dim dEDHydrS As Double
#End Region
#Region "dSDHydr"
    Dim dSDHydrS As Double
#End Region
#Region "dELDHydr"
    Dim dELDHydrS As Double
#End Region
#Region "dSLDHydr"
    Dim dSLDHydrS As Double
#End Region
#Region "dEK"
    Dim dEKS As Double
#End Region
#Region "dSK"
    Dim dSKS As Double
#End Region
#Region "dETempValue"
    Dim dETempValueS As Double
#End Region
#Region "dSTempValue"
    Dim dSTempValueS As Double
#End Region
#Region "dEDensity"
    Dim dEDensityS As Double
#End Region
#Region "dSDensity"
    Dim dSDensityS As Double
#End Region
#Region "dEPrandtl"
    Dim dEPrandtlS As Double
#End Region
#Region "dSPrandtl"
    Dim dSPrandtlS As Double
#End Region
#Region "dEReynolds"
    Dim dEReynoldsS As Double
#End Region
#Region "dSReynolds"
    Dim dSReynoldsS As Double
#End Region
#Region "dEBFactor"
    Dim dEBFactorS As Double
#End Region
#Region "dSBFactor"
    Dim dSBFactorS As Double
#End Region
#Region "dEFactor"
    Dim dEFactorS As Double
#End Region
#Region "dSFactor"
    Dim dSFactorS As Double
#End Region
#Region "dENulam"
    Dim dENulamS As Double
#End Region
#Region "dSNulam"
    Dim dSNulamS As Double
#End Region
#Region "dENuturb"
    Dim dENuturbS As Double
#End Region
#Region "dSNuturb"
    Dim dSNuturbS As Double
#End Region


#Region "dENusselt"
    Dim dENusseltS As Double
#End Region
#Region "dSNusselt"
    Dim dSNusseltS As Double
#End Region
#Region "dEAirKinematic"
    Dim dEAirKinematicS As Double
#End Region
#Region "dSAirKinematic"
    Dim dSAirKinematicS As Double
#End Region
#Region "dEAirConductivity"
    Dim dEAirConductivityS As Double
#End Region
#Region "dSAirConductivity"
    Dim dSAirConductivityS As Double
#End Region


#Region "dEHeatTransfer"
    Dim dEHeatTransferS As Double
#End Region
#Region "dSHeatTransfer"
    Dim dSHeatTransferS As Double
#End Region
#Region "dEHeatTransmittance"
    Dim dEHeatTransmittanceS As Double
#End Region
#Region "dSHeatTransmittance"
    Dim dSHeatTransmittanceS As Double
#End Region
#Region "dENTU"
    Dim dENTUS As Double
#End Region
#Region "dSNTU"
    Dim dSNTUS As Double
#End Region
#Region "dER"
    Dim dERS As Double
#End Region
#Region "dSR"
    Dim dSRS As Double
#End Region
#Region "dEPHI"
    Dim dEPHIS As Double
#End Region
#Region "dSPHI"
    Dim dSPHIS As Double
#End Region
#Region "dEOpChar"
    Dim dEOpCharS As Double
#End Region
#Region "dSOpChar"
    Dim dSOpCharS As Double
#End Region
#Region "dEEfficiency"
    Dim dEEfficiencyS As Double
#End Region
#Region "dSEfficiency"
    Dim dSEfficiencyS As Double
#End Region


#Region "dEOutletTempC"
    Dim dEOutletTempCS As Double
#End Region
#Region "dSOutletTempC"
    Dim dSOutletTempCS As Double
#End Region
#Region "dEOutletTempK"
    Dim dEOutletTempKS As Double
#End Region
#Region "dSOutletTempK"
    Dim dSOutletTempKS As Double
#End Region
#Region "dEPDM2"
    Dim dEPDM2S As Double
#End Region
#Region "dSPDM2"
    Dim dSPDM2S As Double
#End Region
#Region "dESaturatedWater"
    Dim dESaturatedWaterS As Double
#End Region
#Region "dSSaturatedWater"
    Dim dSSaturatedWaterS As Double
#End Region
#Region "dEWaterContent"
    Dim dEWaterContentS As Double
#End Region
#Region "dSWaterContent"
    Dim dSWaterContentS As Double
#End Region
#Region "dEDryEnthalpy"
    Dim dEDryEnthalpyS As Double
#End Region
#Region "dSDryEnthalpy"
    Dim dSDryEnthalpyS As Double
#End Region
#Region "dERHum"
    Dim dERHumS As Double
#End Region
#Region "dSRHum"
    Dim dSRHumS As Double
#End Region
#Region "dETDryEffect"
    Dim dETDryEffectS As Double
#End Region
#Region "dSTDryEffect"
    Dim dSTDryEffectS As Double
#End Region
#Region "dEPPressure"
    Dim dEPPressureS As Double
#End Region
#Region "dSPPressure"
    Dim dSPPressureS As Double
#End Region


#Region "dEDewTemp"
    Dim dEDewTempS As Double
#End Region
#Region "dSDewTemp"
    Dim dSDewTempS As Double
#End Region


#Region "dETempDiff"
    Dim dETempDiffS As Double
#End Region
#Region "dSTempDiff"
    Dim dSTempDiffS As Double
#End Region

#Region "dEMaxDewDiff"
    Dim dEMaxDewDiffS As Double
#End Region
#Region "dSMaxDewDiff"
    Dim dSMaxDewDiffS As Double
#End Region


#Region "dEOperating"
    Dim dEOperatingS As Double
#End Region
#Region "dSOperating"
    Dim dSOperatingS As Double
#End Region
#Region "dEDegreeExchange"
    Dim dEDegreeExchangeS As Double
#End Region
#Region "dSDegreeExchange"
    Dim dSDegreeExchangeS As Double
#End Region


#Region "dEOutletTempDryC"
    Dim dEOutletTempDryCS As Double
#End Region
#Region "dSOutletTempDryC"
    Dim dSOutletTempDryCS As Double
#End Region
#Region "dEOutletTempDryK"
    Dim dEOutletTempDryKS As Double
#End Region
#Region "dSOutletTempDryK"
    Dim dSOutletTempDryKS As Double
#End Region
#Region "dEOutletTempSaturationPressure"
    Dim dEOutletTempSaturationPressureS As Double
#End Region
#Region "dSOutletTempSaturationPressure"
    Dim dSOutletTempSaturationPressureS As Double
#End Region
#Region "dERHumExit"
    Dim dERHumExitS As Double
#End Region
#Region "dSRHumExit"
    Dim dSRHumExitS As Double
#End Region
#Region "dEHeatCapacityDry"
    Dim dEHeatCapacityDryS As Double
#End Region
#Region "dSHeatCapacityDry"
    Dim dSHeatCapacityDryS As Double
#End Region
#Region "dECondHelp1"
    Dim dECondHelp1S As Double
#End Region
#Region "dSCondHelp1"
    Dim dSCondHelp1S As Double
#End Region
#Region "dECondHelp2"
    Dim dECondHelp2S As Double
#End Region
#Region "dSCondHelp2"
    Dim dSCondHelp2S As Double
#End Region
#Region "dECondHelp3"
    Dim dECondHelp3S As Double
#End Region
#Region "dSCondHelp3"
    Dim dSCondHelp3S As Double
#End Region
#Region "dECondHelpE65"
    Dim dECondHelpE65S As Double
#End Region
#Region "dSCondHelpE65"
    Dim dSCondHelpE65S As Double
#End Region
#Region "dEExchangeMoist"
    Dim dEExchangeMoistS As Double
#End Region
#Region "dSExchangeMoist"
    Dim dSExchangeMoistS As Double
#End Region
#Region "dEOutletTempWet"
    Dim dEOutletTempWetS As Double
#End Region
#Region "dSOutletTempWet"
    Dim dSOutletTempWetS As Double
#End Region
#Region "dEMoistHeatCap"
    Dim dEMoistHeatCapS As Double
#End Region
#Region "dSMoistHeatCap"
    Dim dSMoistHeatCapS As Double
#End Region
#Region "dEWetExitEnthalby"
    Dim dEWetExitEnthalbyS As Double
#End Region
#Region "dSWetExitEnthalby"
    Dim dSWetExitEnthalbyS As Double
#End Region
#Region "dEOutletTemoWetC"
    Dim dEOutletTemoWetCS As Double
#End Region
#Region "dSOutletTemoWetC"
    Dim dSOutletTemoWetCS As Double
#End Region
#Region "dEOutletTempWetK"
    Dim dEOutletTempWetKS As Double
#End Region
#Region "dSOutletTempWetK"
    Dim dSOutletTempWetKS As Double
#End Region
#Region "dESaturationPressureTemp"
    Dim dESaturationPressureTempS As Double
#End Region
#Region "dSSaturationPressureTemp"
    Dim dSSaturationPressureTempS As Double
#End Region
#Region "dEExchangeMoistDegree"
    Dim dEExchangeMoistDegreeS As Double
#End Region
#Region "dSExchangeMoistDegree"
    Dim dSExchangeMoistDegreeS As Double
#End Region
#Region "dESaturationHumidity"
    Dim dESaturationHumidityS As Double
#End Region
#Region "dSSaturationHumidity"
    Dim dSSaturationHumidityS As Double
#End Region
#Region "dEExitTempC"
    Dim dEExitTempCS As Double
#End Region
#Region "dSExitTempC"
    Dim dSExitTempCS As Double
#End Region
#Region "dEExitTempK"
    Dim dEExitTempKS As Double
#End Region
#Region "dSExitTempK"
    Dim dSExitTempKS As Double
#End Region
#Region "dEOperatingVolume"
    Dim dEOperatingVolumeS As Double
#End Region
#Region "dSOperatingVolume"
    Dim dSOperatingVolumeS As Double
#End Region
#Region "dERHumidity"
    Dim dERHumidityS As Double
#End Region
#Region "dSRHumidity"
    Dim dSRHumidityS As Double
#End Region
#Region "dECondensation"
    Dim dECondensationS As Double
#End Region
#Region "dSCondensation"
    Dim dSCondensationS As Double
#End Region
#Region "dEOutletMoisture"
    Dim dEOutletMoistureS As Double
#End Region
#Region "dSOutletMoisture"
    Dim dSOutletMoistureS As Double
#End Region
#Region "dSPressureDropWet"
    Dim dSPressureDropWetS As Double
#End Region
#Region "dEPressureDropWet"
    Dim dEPressureDropWetS As Double
#End Region
#Region "dSPressureDropDry"
    Dim dSPressureDropDryS As Double
#End Region
#Region "dEPressureDropDry"
    Dim dEPressureDropDryS As Double
#End Region
#Region "dSPressureDropNom"
    Dim dSPressureDropNomS As Double
#End Region
#Region "dEPressureDropNom"
    Dim dEPressureDropNomS As Double
#End Region
#End Region

#Region "Subs"
    ''' <summary>
    ''' Derives the packet count and face area from the PTBaseData geometry, runs the season subs
    ''' that iSeasonP selects, and then always calls CreateResult. Air inputs ending in WP go to
    ''' CalcWinter and those ending in SP go to CalcSummer. oOut supplies IBaseMode and IBaseDens
    ''' and receives every output.
    ''' </summary>
    Friend Sub Work(oPTBase As Hol.PTBaseData, oPar As Dictionary(Of String, Object), dWidthP As Double, dSAirflowWP As Double, dSTempWP As Double, dSRHumWP As Double, dEAirflowWP As Double, dETempWP As Double, dERHumWP As Double, dSAirflowSP As Double, dSTempSP As Double, dSRHumSP As Double, dEAirflowSP As Double, dETempSP As Double, dERHumSP As Double, iSeasonP As CalcMode, dPressureP As Double, iNoInSeriesP As Integer, dBypLenP As Double, oOut As braretia.Eng.Hol.IDataset)

        Dim dSScreenLengthSG As Double
        Dim dHKanteP, dHBreiteP, dFThickP, dKantegesP, dKanteeinzP, dDiagonalBlockP As Double
        Dim dPlateTypeP, dPlateAbstandP, dPlateAbstandKP, dBreiteEinzelP, dAnstromoldP, dPaketBreiteP As Double
        Dim dMaxP As Double
        ' An Integer, so the Double from Math.Ceiling below is converted on assignment. It counts
        ' packets and reaches the season subs and CreateResult as dT12P.
        Dim dSPacket As Integer

        With oPTBase

            'Setzen der Input-Werte aus Datentabelle
            iTabA1 = 0
            iTabA41 = .Type
            iTabB40 = .DimA
            iTabC40 = .DimB
            iTabD40 = .DimC
            iTabE40 = .DimE
            iTabF40 = .DimF
            iTabG40 = .FactorDP

        End With

        ' Width left for the plate packets after the bypass. Every later width-based figure uses
        ' this value rather than dWidthP, including the length and weight that CreateResult
        ' reports.
        dBreiteEinzelP = dWidthP - dBypLenP

        dHKanteP = oPTBase.HolmEdge
        dHBreiteP = oPTBase.HolmWidth
        dFThickP = oPTBase.FoilSize
        dKantegesP = oPTBase.EdgeT5
        dKanteeinzP = oPTBase.EdgeT7
        dDiagonalBlockP = oPTBase.DiagBlock
        dPlateTypeP = oPTBase.PlateType
        dPlateAbstandP = oPTBase.PlateDistNom
        dPlateAbstandKP = oPTBase.PlateDistCor

        ' Smallest number of packets that keeps each packet within MaxCubeT12. A width of 800 with
        ' MaxCubeT12 300 gives 800 / 300 = 2.67, rounded up to 3. MaxCubeT12 must be positive for
        ' the count to convert to an Integer.
        dSPacket = Math.Ceiling(dBreiteEinzelP / oPTBase.MaxCubeT12)
        ' Edge length minus the holm edge, times the per-packet width minus the holm width, times
        ' the packet count, divided by 1000 twice. EdgeT5 500, HolmEdge 20, width 800 in 3 packets
        ' and HolmWidth 10 give 480 × 256.67 × 3 / 1e6 ≈ 0.37. The season subs divide flow by this
        ' for dSAirSpeedOld.
        dAnstromoldP = ((dKantegesP - dHKanteP) * (dBreiteEinzelP / dSPacket - dHBreiteP) * 1 * dSPacket) / 1000 / 1000
        dPaketBreiteP = dBreiteEinzelP

        ' Packet width divided by the single edge length EdgeT7. By position it reaches
        ' CreateResult in the parameter named dBreiteEinzelP.
        dSScreenLengthSG = dPaketBreiteP / dKanteeinzP

        ' Dictionary.Item throws KeyNotFoundException when MAXP is absent, and CDbl throws if the
        ' value cannot convert. MAXP enters only the large-condensate flag, and only for inlet
        ' temperatures of 100 °C or more.
        dMaxP = CDbl(oPar.Item("MAXP"))

        ' Or evaluates both comparisons here. With Both, winter runs first and then summer. The
        ' two subs write separate field sets apart from dHelp1 and dHelp2, which each sub assigns
        ' before reading, so their order does not change the results.
        If iSeasonP = CalcMode.Both Or iSeasonP = CalcMode.Winter Then
            ' Arguments go in by position; dPaketBreiteP is the width after the bypass. The
            ' packet count dSPacket arrives as dT12P, so every "per dT12P" term in the season
            ' subs is per packet.
            CalcWinter(dBreiteEinzelP,
                       dSAirflowWP,
                       dSTempWP,
                       dSRHumWP,
                       dEAirflowWP,
                       dETempWP,
                       dERHumWP,
                       dPressureP,
                       dHBreiteP,
                       dFThickP,
                       dKantegesP,
                       dKanteeinzP,
                       dPlateTypeP,
                       dPlateAbstandKP,
                       dMaxP,
                       dAnstromoldP,
                       dPaketBreiteP,
                       dSPacket,
                       iNoInSeriesP,
                       oOut.IBaseMode,
                       oOut.IBaseDens,
                       oPTBase.EtaCor)
        End If

        ' Summer gets the same geometry arguments as winter; only the six air-state inputs differ.
        If iSeasonP = CalcMode.Both Or iSeasonP = CalcMode.Summer Then
            CalcSummer(dBreiteEinzelP,
                       dSAirflowSP,
                       dSTempSP,
                       dSRHumSP,
                       dEAirflowSP,
                       dETempSP,
                       dERHumSP,
                       dPressureP,
                       dHBreiteP,
                       dFThickP,
                       dKantegesP,
                       dKanteeinzP,
                       dPlateTypeP,
                       dPlateAbstandKP,
                       dMaxP,
                       dAnstromoldP,
                       dPaketBreiteP,
                       dSPacket,
                       iNoInSeriesP,
                       oOut.IBaseMode,
                       oOut.IBaseDens,
                       oPTBase.EtaCor)
        End If


        ' Runs whatever iSeasonP was, so outputs for a skipped season come from fields holding
        ' zero or a previous call's values. By position, dBreiteEinzelP lands in CreateResult's
        ' dWidthP, dSScreenLengthSG in the parameter named dBreiteEinzelP, and dSPacket in dT12P.
        CreateResult(oOut, oPTBase, oPar, dBreiteEinzelP, dSAirflowSP, dSTempSP, dSRHumSP, dEAirflowSP, dETempSP, dERHumSP, dPressureP, dHKanteP, dHBreiteP, dFThickP, dKantegesP, dKanteeinzP, dDiagonalBlockP, dPlateTypeP, dPlateAbstandP, dPlateAbstandKP, dAnstromoldP, dPaketBreiteP, dSScreenLengthSG, dSPacket, iNoInSeriesP, dBypLenP)

    End Sub

    ''' <summary>
    ''' In winter the dE stream is the one tested for condensation, against the dS inlet
    ''' temperature, and the dS stream's NTU comes from the velocity correlation phi rather than
    ''' from plate area. The steps run in this order: inlet air states, flows and capacity rates,
    ''' velocities, heat transfer coefficient, effectiveness, series correction, then a dry or wet
    ''' outlet path chosen by the condensation flags. Later steps read fields set earlier, so the
    ''' order must be kept.
    ''' </summary>
    Private Sub CalcWinter(dWidthP As Double, dSAirflowWP As Double, dSTempWP As Double, dSRHumWP As Double, dEAirflowWP As Double, dETempWP As Double, dERHumWP As Double, dPressureP As Double, dHBreiteP As Double, dFThickP As Double, dKantegesP As Double, dKanteeinzP As Double, dPlateTypeP As Double, dPlateAbstandKP As Double, dMaxP As Double, dAnstromoldP As Double, dPaketBreiteP As Double, dT12P As Double, iNoInSeriesP As Integer, iBaseMode As Integer, dBaseDens As Double, dCorrEta As Double)

        ' Nom Value and °C to °K
        dSStdAirW = dSAirflowWP
        dEStdAirW = dEAirflowWP
        dSTempCW = dSTempWP
        dETempCW = dETempWP
        dSTempKW = dSTempCW + 273.15
        dETempKW = dETempCW + 273.15

        ' Saturation pressure at the inlet temperature, using dKb above 0 °C and dKs at or below 0
        ' °C. Math.Log(x, 10) gives the base-10 logarithm the expression needs.
        If dSTempCW > 0 Then
            dSPDMW = dPressureP * 10 ^ (dKb1 - dKb2 / dSTempKW - dKb3 * Math.Log(dSTempKW, 10) - dKb4 * 10 ^ (-dSTempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dSTempKW))
        Else
            dSPDMW = dPressureP * 10 ^ (-dKs1 - dKs2 / dSTempKW + dKs3 * Math.Log(dSTempKW, 10) - dSTempKW / dKs4)
        End If

        If dETempCW > 0 Then
            dEPDMW = dPressureP * 10 ^ (dKb1 - dKb2 / dETempKW - dKb3 * Math.Log(dETempKW, 10) - dKb4 * 10 ^ (-dETempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dETempKW))
        Else
            dEPDMW = dPressureP * 10 ^ (-dKs1 - dKs2 / dETempKW + dKs3 * Math.Log(dETempKW, 10) - dETempKW / dKs4)
        End If


        dSRAirHumW = dSRHumWP
        dERAirHumW = dERHumWP

        ' A zero relative humidity is raised to 0.001, so the partial pressure fed to the
        ' dew-point logarithm stays positive. CreateResult looks for exactly 0.001 on both streams
        ' to recognise dry-air input and blank the humidity outputs.
        If dSRAirHumW = 0 Then
            dSRAirHumW = 0.001
        End If

        If dERAirHumW = 0 Then
            dERAirHumW = 0.001
        End If


        ' Humidity ratio from the partial pressure pv = saturation × RH / 100, as 0.62198·pv / (p
        ' − pv). With pv 1000 and p 101325 this is 0.62198 × 1000 / 100325 ≈ 0.0062. Enthalpy adds
        ' 1.006·t for dry air and x·(2501 + 1.8·t) for vapour, so 20 °C gives 20.12 + 0.0062 ×
        ' 2537 ≈ 35.85.
        dSWaterVCW = 0.62198 * (dSPDMW * dSRAirHumW / 100 / (dPressureP - dSPDMW * dSRAirHumW / 100))
        dSEnthalpyW = 1.006 * dSTempCW + dSWaterVCW * (2501 + 1.8 * dSTempCW)
        dEWaterVCW = 0.62198 * (dEPDMW * dERAirHumW / 100 / (dPressureP - dEPDMW * dERAirHumW / 100))
        dEEnthalpyW = 1.006 * dETempCW + dEWaterVCW * (2501 + 1.8 * dETempCW)

        ' Moist-air density p(1 + x) / (1 + 1.6078x) / (287.055·T). With x = 0 at 20 °C and p
        ' 101325 it is 101325 / (287.055 × 293.15) ≈ 1.204.
        dSAirDensityW = dPressureP * (1 + dSWaterVCW) / (1 + 1.6078 * dSWaterVCW) / (287.055 * dSTempKW)
        dEAirDensityW = dPressureP * (1 + dEWaterVCW) / (1 + 1.6078 * dEWaterVCW) / (287.055 * dETempKW)

        'Rb/Spez.DicheBerechnung standard_vol
        If iBaseMode = 2 Then 'STD
            ' Mode 2 takes the given flow as the actual volume. The other modes rescale it by a
            ' reference density over the actual one: with reference 1.2 and density 1.204, a flow
            ' of 1000 becomes 996.7. Modes other than 0, 1 and 2 use dBaseDens, which Work takes
            ' from IBaseDens.
            dSAirFlowW = dSStdAirW
            dEAirFlowW = dEStdAirW
        ElseIf iBaseMode = 1 Then 'air density
            dSAirFlowW = dSStdAirW * 1.293 / dSAirDensityW
            dEAirFlowW = dEStdAirW * 1.293 / dEAirDensityW
        ElseIf iBaseMode = 0 Then 'Fuktig luft
            dSAirFlowW = dSStdAirW * 1.2 / dSAirDensityW
            dEAirFlowW = dEStdAirW * 1.2 / dEAirDensityW
        Else
            dSAirFlowW = dSStdAirW * dBaseDens / dSAirDensityW
            dEAirFlowW = dEStdAirW * dBaseDens / dEAirDensityW
        End If

        ' Mass flow is volume times actual density. In modes other than 2 the density cancels, so
        ' the mass equals the given flow times the reference density, for example 1000 × 1.2 =
        ' 1200.
        dSMassesstromtotW = dSAirFlowW * dSAirDensityW
        dEMassesstromtotW = dEAirFlowW * dEAirDensityW

        ' Dry-air share of the total mass, m / (1 + x); the remainder on the next lines is the
        ' vapour mass.
        dSPowerDryW = dSMassesstromtotW / (1 + dSWaterVCW)
        dEPowerDryW = dEMassesstromtotW / (1 + dEWaterVCW)

        dSMassFlowW = dSMassesstromtotW - dSPowerDryW
        dEMassFlowW = dEMassesstromtotW - dEPowerDryW

        ' Mass-weighted specific heat of dry air (1.006) and vapour (1.8). Dividing the capacity
        ' rate by 3.6 turns kg/h times kJ/(kg·K) into W/K, so 1200 kg/h of dry air gives 1200 ×
        ' 1.006 / 3.6 ≈ 335.
        dSHeatCapacityW = (1.006 * dSPowerDryW + 1.8 * dSMassFlowW) / dSMassesstromtotW
        dEHeatCapacityW = (1.006 * dEPowerDryW + 1.8 * dEMassFlowW) / dEMassesstromtotW
        dSHeatCapacityPowerW = dSMassesstromtotW * dSHeatCapacityW / 3.6
        dEHeatCapacityPowerW = dEMassesstromtotW * dEHeatCapacityW / 3.6

        ' Face velocity over dWidthP by DimF, each divided by 1000. 3600 m³/h through 800 by 500
        ' gives 3600 / 0.4 / 3600 = 2.5. The 45 variant multiplies by √2, giving about 3.54.
        dSAirSpeed90W = dSAirFlowW / (dWidthP / 1000 * iTabF40 / 1000) / 3600
        dEAirSpeed90W = dEAirFlowW / (dWidthP / 1000 * iTabF40 / 1000) / 3600

        dSAirSpeed45W = dSAirSpeed90W * Math.Sqrt(2)
        dEAirSpeed45W = dEAirSpeed90W * Math.Sqrt(2)

        ' Divides by the area Work computed as dAnstromoldP.
        dSAirSpeedOldW = dSAirFlowW / dAnstromoldP / 3600
        dEAirSpeedOldW = dEAirFlowW / dAnstromoldP / 3600


        ' iTabA1 is 0 after Work, so dHelp1 is 0 here. For a Type below 25 the width loses 10 per
        ' packet, so 800 in 3 packets becomes 770.
        If iTabA1 < 80 Then
            dHelp1 = 0
        Else
            dHelp1 = 5 * dT12P
        End If
        If iTabA41 < 25 Then
            dHelp2 = 10 * dT12P
        Else
            dHelp2 = 0
        End If

        ' The velocity every correlation below uses: flow over 0.45 × DimC × the reduced width,
        ' each divided by 1000. DimC 400 and width 770 give an area of 0.1386, so 3600 m³/h yields
        ' about 7.2.
        dSAIRVelocityPWTW = dSAirFlowW / (0.45 * (iTabD40 / 1000) * ((dWidthP - dHelp1 - dHelp2) / 1000)) / 3600
        dEAIRVelocityPWTW = dEAirFlowW / (0.45 * (iTabD40 / 1000) * ((dWidthP - dHelp1 - dHelp2) / 1000)) / 3600

        ' Hydraulic diameter is the corrected plate distance for plate types above 4 and twice
        ' that distance otherwise. The later plate-type tests use < 5, which splits whole-number
        ' types at the same place.
        If dPlateTypeP > 4 Then
            dSDHydrW = dPlateAbstandKP
            dEDHydrW = dPlateAbstandKP
        Else
            dSDHydrW = 2 * dPlateAbstandKP
            dEDHydrW = 2 * dPlateAbstandKP
        End If

        dSLDHydrW = dKantegesP / dSDHydrW
        dELDHydrW = dKantegesP / dEDHydrW

        dSKW = 1 + (dSDHydrW / dKanteeinzP) ^ (2 / 3)
        dEKW = 1 + (dEDHydrW / dKanteeinzP) ^ (2 / 3)

        ' Both reference temperatures equal the mean of the two inlet temperatures, (S + E) / 2.
        ' Inlets 0 and 20 give 10 for each stream, and all property fits below use it.
        dSTempValueW = dSTempCW + 0.5 * (dETempCW - dSTempCW)
        dETempValueW = dETempCW - 0.5 * (dETempCW - dSTempCW)

        dSDensityW = dPressureP * (1 + dSTempKW) / (1 + 1.6078 * dSTempKW) / (287.055 * (273.15 + dSTempValueW))
        dEDensityW = dPressureP * (1 + dETempKW) / (1 + 1.6078 * dETempKW) / (287.055 * (273.15 + dETempValueW))

        ' Prandtl number and kinematic viscosity as fits in the mean temperature. At 10 °C, Pr =
        ' 0.00007 − 0.002 + 0.718 ≈ 0.716 and ν = (0.933 + 13.748) × 1e-6 ≈ 14.68e-6.
        dSPrandtlW = 0.0000007 * dSTempValueW ^ 2 - 0.0002 * dSTempValueW + 0.718
        dEPrandtlW = 0.0000007 * dETempValueW ^ 2 - 0.0002 * dETempValueW + 0.718

        dSAirKinematicW = (0.0933 * dSTempValueW + 13.748) * 0.000001
        dEAirKinematicW = (0.0933 * dETempValueW + 13.748) * 0.000001

        ' Reynolds number from the packet velocity and the hydraulic diameter divided by 1000: 2 ×
        ' 0.006 / 14.68e-6 ≈ 817.
        dSReynoldsW = dSAIRVelocityPWTW * dSDHydrW / 1000 / dSAirKinematicW
        dEReynoldsW = dEAIRVelocityPWTW * dEDHydrW / 1000 / dEAirKinematicW

        ' Piecewise factor on the single edge length, continuous at both joins. At 300 the first
        ' two forms both give √(4/15) ≈ 0.516, and at 400 the last two both give √(7/15). Only
        ' plate types below 5 use it; the others take 1.
        If dKanteeinzP < 300 Then
            dSBFactorW = ((dKanteeinzP / 100 + 1) / 15) ^ 0.5
            dEBFactorW = ((dKanteeinzP / 100 + 1) / 15) ^ 0.5
        ElseIf dKanteeinzP >= 300 And dKanteeinzP < 400 Then
            dSBFactorW = ((3 * (dKanteeinzP / 100) - 5) / 15) ^ 0.5
            dEBFactorW = ((3 * (dKanteeinzP / 100) - 5) / 15) ^ 0.5
        Else
            dSBFactorW = ((2 * (dKanteeinzP / 100) - 1) / 15) ^ 0.5
            dEBFactorW = ((2 * (dKanteeinzP / 100) - 1) / 15) ^ 0.5
        End If

        If dPlateTypeP < 5 Then
            dSFactorW = dSBFactorW
            dEFactorW = dEBFactorW
        Else
            dSFactorW = 1
            dEFactorW = 1
        End If

        ' Laminar Nusselt number as the cube root of a constant plus a Re·Pr·Dh/L term, with
        ' different constants for plate types 5 and up.
        If dPlateTypeP < 5 Then
            dSNulamW = (336 + 28.6 * dSReynoldsW * dSPrandtlW * (dSDHydrW / dKantegesP)) ^ 0.333333
            dENulamW = (336 + 28.6 * dEReynoldsW * dEPrandtlW * (dEDHydrW / dKantegesP)) ^ 0.333333
        Else
            dSNulamW = (65 + 5.55 * dSReynoldsW * dSPrandtlW * (dSDHydrW / dKantegesP)) ^ 0.33333
            dENulamW = (65 + 5.55 * dEReynoldsW * dEPrandtlW * (dEDHydrW / dKantegesP)) ^ 0.33333
        End If

        ' The turbulent part turns negative when Re^0.86 is below 100, that is for Re below about
        ' 210 (about 240 for the 0.84 form). Squaring it in the next step drops the sign, so at
        ' low Reynolds numbers the laminar part carries the result.
        If dPlateTypeP < 5 Then
            dSNuturbW = 0.027 * (dSReynoldsW ^ (0.86) - 100) * dSPrandtlW ^ 0.4
            dENuturbW = 0.027 * (dEReynoldsW ^ (0.86) - 100) * dEPrandtlW ^ 0.4
        Else
            dSNuturbW = 0.023 * (dSReynoldsW ^ (0.84) - 100) * dSPrandtlW ^ 0.4
            dENuturbW = 0.023 * (dEReynoldsW ^ (0.84) - 100) * dEPrandtlW ^ 0.4
        End If

        ' Combined Nusselt number √(Nu_lam² + Nu_turb²), raised by 1 + (Dh/L)^0.6666 and scaled by
        ' the plate factor.
        dSNusseltW = ((dSNulamW ^ 2 + dSNuturbW ^ 2) ^ 0.5 * (1 + (dSDHydrW / dKantegesP) ^ (0.6666))) * dSFactorW
        dENusseltW = ((dENulamW ^ 2 + dENuturbW ^ 2) ^ 0.5 * (1 + (dEDHydrW / dKantegesP) ^ (0.6666))) * dEFactorW

        ' A conductivity fit in the mean temperature (about 0.0248 at 10 °C) gives h = Nu·k / (Dh
        ' / 1000). The overall coefficient adds both film resistances and a wall term proportional
        ' to dFThickP, and both streams share it.
        dSAirConductivityW = (0.0748 * dSTempValueW + 24.083) * 0.001
        dEAirConductivityW = (0.0748 * dETempValueW + 24.083) * 0.001
        dSHeatTransferW = dSNusseltW * dSAirConductivityW / (dSDHydrW / 1000)
        dEHeatTransferW = dENusseltW * dEAirConductivityW / (dEDHydrW / 1000)
        dSHeatTransmittanceW = 1 / (1 / dSHeatTransferW + 1 / dEHeatTransferW + dFThickP / 220000)
        dEHeatTransmittanceW = dSHeatTransmittanceW

        ' A Type below 25 lowers phi by 1%.
        If iTabA41 < 25 Then
            dHelp1 = 0.99
        Else
            dHelp1 = 1
        End If

        ' phi falls slowly as velocity rises: at a velocity of 1 it is 0.973 × 86 / 100 ≈ 0.837,
        ' and the dS stream's NTU becomes phi / (1 − phi) ≈ 5.13. A phi of 1 or more would make
        ' that NTU infinite or negative.
        dSPHIW = (0.973 * (86 * dSAIRVelocityPWTW ^ -0.06)) / 100 * dHelp1
        dEPHIW = (0.973 * (86 * dEAIRVelocityPWTW ^ -0.06)) / 100 * dHelp1
        dSNTUW = 1 / (1 / dSPHIW - 1)

        ' Area-based NTU for the dE stream: packets × plates per packet × edge² / 1e6. Width 800
        ' in 3 packets, holm width 10, spacing 6 and foil 0.2 give Round(256.67 / 6.2) = 41
        ' plates, so 3 × 41 × 0.25 = 30.75; Math.Round rounds halves to even. In winter the
        ' effectiveness below uses the phi-based dSNTUW, not this value.
        dENTUW = (dEHeatTransmittanceW * 1 * dT12P * Math.Round((dPaketBreiteP / dT12P - dHBreiteP) / (dPlateAbstandKP + dFThickP), 0) * ((dKanteeinzP ^ 2) / 1000000)) / dEHeatCapacityPowerW
        ' Capacity ratios in both directions: dSRW is the dS rate over the dE rate, and dERW is
        ' its reciprocal.
        dSRW = dSHeatCapacityPowerW / dEHeatCapacityPowerW
        dERW = dEHeatCapacityPowerW / dSHeatCapacityPowerW

        ' Counterflow effectiveness (1 − e^(−(1−R)NTU)) / (1 − R·e^(−(1−R)NTU)), with its limit
        ' NTU / (1 + NTU) at exactly R = 1, multiplied by EtaCor. R 0.8 and NTU 5.13 give 0.641 /
        ' 0.713 ≈ 0.90.
        If dSRW = 1 Then
            dSOpCharW = ((dSNTUW / (1 + dSNTUW))) * dCorrEta
        Else
            dSOpCharW = ((1 - Math.Exp(-(1 - dSRW) * dSNTUW)) / (1 - dSRW * Math.Exp(-(1 - dSRW) * dSNTUW))) * dCorrEta
        End If
        ' The energy balance C_S·ε_S = C_E·ε_E gives the dE stream's effectiveness as ε_S·R, so
        ' 0.90 × 0.8 = 0.72.
        dEOpCharW = dSOpCharW * dSRW
        dSEfficiencyW = dSOpCharW * 100
        dEEfficiencyW = dEOpCharW * 100

        ' Single-unit outlet temperatures. Inlets −10 and 20 with ε 0.9 give the dS stream −10 +
        ' 0.9 × 30 = 17.
        dSOutletTempCW = dSTempCW + dSOpCharW * (dETempCW - dSTempCW)
        dEOutletTempCW = dETempCW + dEOpCharW * (dSTempCW - dETempCW)

        dSOutletTempKW = dSOutletTempCW + 273.15
        dEOutletTempKW = dEOutletTempCW + 273.15

        ' Saturation pressure again, now at the single-unit outlets. It feeds the saturation
        ' humidity ratio and the outlet relative humidity.
        If dSOutletTempCW > 0 Then
            dSPDM2W = dPressureP * 10 ^ (dKb1 - dKb2 / dSOutletTempKW - dKb3 * Math.Log(dSOutletTempKW, 10) - dKb4 * 10 ^ (-dSOutletTempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dSOutletTempKW))
        Else
            dSPDM2W = dPressureP * 10 ^ (-dKs1 - dKs2 / dSOutletTempKW + dKs3 * Math.Log(dSOutletTempKW, 10) - dSOutletTempKW / dKs4)
        End If

        If dEOutletTempCW > 0 Then
            dEPDM2W = dPressureP * 10 ^ (dKb1 - dKb2 / dEOutletTempKW - dKb3 * Math.Log(dEOutletTempKW, 10) - dKb4 * 10 ^ (-dEOutletTempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dEOutletTempKW))
        Else
            dEPDM2W = dPressureP * 10 ^ (-dKs1 - dKs2 / dEOutletTempKW + dKs3 * Math.Log(dEOutletTempKW, 10) - dEOutletTempKW / dKs4)
        End If

        ' Saturation humidity ratio at each outlet: the same 0.62198 relation, with pv set to the
        ' full saturation pressure.
        dSSaturatedWaterW = ((0.62198 * dSPDM2W) / (dPressureP - dSPDM2W))
        dESaturatedWaterW = ((0.62198 * dEPDM2W) / (dPressureP - dEPDM2W))
        dSWaterContentW = dSWaterVCW
        dEWaterContentW = dEWaterVCW

        ' Outlet enthalpy. Unsaturated air, or air at 100 °C and above, uses the plain formula.
        ' Otherwise the moisture above saturation counts as liquid water (4.19·t) at or above 0
        ' °C, or as ice (2.05·t − 333) below. These values are replaced near the end of the sub,
        ' before CreateResult reads them.
        If dSOutletTempCW >= 100 Or dSWaterContentW < dSSaturatedWaterW Then
            dSDryEnthalpyW = (1.006 * dSOutletTempCW + dSWaterVCW * (2501 + 1.8 * dSOutletTempCW))
        ElseIf dSOutletTempCW >= 0 Then
            dSDryEnthalpyW = (1.006 * dSOutletTempCW + dSSaturatedWaterW * (2501 + 1.8 * dSOutletTempCW) + (dSWaterVCW - dSSaturatedWaterW) * 4.19 * dSOutletTempCW)
        Else
            dSDryEnthalpyW = (1.006 * dSOutletTempCW + dSSaturatedWaterW * (2501 + 1.8 * dSOutletTempCW) + (dSWaterVCW - dSSaturatedWaterW) * (2.05 * dSOutletTempCW - 333))
        End If

        If dEOutletTempCW >= 100 Or dEWaterContentW < dESaturatedWaterW Then
            dEDryEnthalpyW = (1.006 * dEOutletTempCW + dEWaterVCW * (2501 + 1.8 * dEOutletTempCW))
        ElseIf dEOutletTempCW >= 0 Then
            dEDryEnthalpyW = (1.006 * dEOutletTempCW + dESaturatedWaterW * (2501 + 1.8 * dEOutletTempCW) + (dEWaterVCW - dESaturatedWaterW) * 4.19 * dEOutletTempCW)
        Else
            dEDryEnthalpyW = (1.006 * dEOutletTempCW + dESaturatedWaterW * (2501 + 1.8 * dEOutletTempCW) + (dEWaterVCW - dESaturatedWaterW) * (2.05 * dEOutletTempCW - 333))
        End If

        ' Outlet relative humidity from x·p / (x + 0.62198) over the saturation pressure, the
        ' inverse of the humidity-ratio relation.
        dSRHumW = 100 * dSWaterContentW * dPressureP / (dSWaterContentW + 0.62198) / dSPDM2W
        dERHumW = 100 * dEWaterContentW * dPressureP / (dEWaterContentW + 0.62198) / dEPDM2W
        ' Sensible duty, signed: negative for the stream that cools.
        dSTDryEffectW = dSHeatCapacityPowerW * (dSOutletTempCW - dSTempCW)
        dETDryEffectW = dEHeatCapacityPowerW * (dEOutletTempCW - dETempCW)
        ' Partial vapour pressure of the dE inlet, which the dew-point fit needs. The relative
        ' humidity was raised above 0 earlier, so this is positive.
        dEPPressureW = dEPDMW * dERAirHumW / 100


        ' Dew point of the dE inlet. The Celsius inlet temperature, not the pressure, chooses the
        ' fit. For pv 1000 the first form gives 37.58 + 4042.9 / 16.67 − 273.15 ≈ 6.96 °C.
        If dETempCW > 0 Then
            dEDewTempW = (37.58 - (4042.9 / (Math.Log(dEPPressureW, Math.E) - 23.5771))) - 273.15
        Else
            dEDewTempW = (6.09 + 12.608 * Math.Log(dEPPressureW / 1000, Math.E) + 0.4959 * (Math.Log(dEPPressureW / 1000, Math.E)) ^ 2)
        End If

        ' Positive when the dS inlet is colder than the dE stream's dew point. This gap drives the
        ' condensation estimate.
        dETempDiffW = dEDewTempW - dSTempCW

        ' Effectiveness of iNoInSeriesP identical units in series, (K^N − 1) / (K^N − R) with K =
        ' (1 − R·ε) / (1 − ε), written as 1 minus a ratio. For N = 1 it reduces to ε. At exactly R
        ' = 1 the fixed 0.9999 is used, because numerator and denominator both vanish there.
        If dSRW = 1 Then
            dSOperatingW = 0.9999
        Else
            dSOperatingW = 1 - ((dSRW - 1) / (dSRW - (((1 - dSRW * dSOpCharW) / (1 - dSOpCharW)) ^ iNoInSeriesP)))
        End If

        If dERW = 1 Then
            dEOperatingW = 0.9999
        Else
            dEOperatingW = 1 - ((dERW - 1) / (dERW - (((1 - dERW * dEOpCharW) / (1 - dEOpCharW)) ^ iNoInSeriesP)))
        End If

        ' Series effectiveness as a percentage; the condensation steps below expect this percent
        ' form.
        dSDegreeExchangeW = 100 * dSOperatingW
        dEDegreeExchangeW = 100 * dEOperatingW

        ' Condensation estimate for the dE stream from its relative humidity and the dew-point
        ' gap; 0.041666… is 1/24. RH 50 and a gap of 15 give 1.025 × 0.5 / 24 × (15 − 7) ≈ 0.171.
        If dETempCW >= 100 Then
            dSCondHelp1W = 1
        Else
            dSCondHelp1W = (-0.0025 * dERAirHumW + 1.15) * dERAirHumW / 100 * 0.041666666666666664 * (dETempDiffW - 0.0028 * (100 - dERAirHumW) ^ 2)
        End If

        ' Clamps the estimate to 0…0.25. A negative value, when the gap is below the humidity
        ' term, means no condensation.
        If dSCondHelp1W < 0 Then
            dSCondHelp2W = 0
        ElseIf dSCondHelp1W > 0.25 Then
            dSCondHelp2W = 0.25
        Else
            dSCondHelp2W = dSCondHelp1W
        End If

        ' Raises the exchange factor above 1 by the clamped estimate, less so as effectiveness
        ' nears 100%. At 90% it is 1 + (1 − 0.729) × 0.171 ≈ 1.046. The cap 99 / percent keeps
        ' factor × percent at or below 99; here the cap is 1.1, so it is not reached.
        dSCondHelp3W = (1 - (dSDegreeExchangeW / 100) ^ 3) * dSCondHelp2W + 1

        If dSCondHelp3W >= 99 / dSDegreeExchangeW Then
            dSCondHelpE65W = 99 / dSDegreeExchangeW
        Else
            dSCondHelpE65W = dSCondHelp3W
        End If

        ' Condensation is assumed whenever the factor exceeds 1, which happens when the clamped
        ' estimate is above 0 and effectiveness is below 100%.
        bSCondDewPointW = dSCondHelpE65W > 1
        bECondDewPointW = bSCondDewPointW

        ' Allowed dew-point gap: 30 up to 70% RH, then falling along a parabola to 10 at 100%, and
        ' 10 above 100%. At 70, RH / 30 − 3.33 = −1 gives 10 + 20 = 30. The last branch is reached
        ' only when RH is NaN.
        If dERAirHumW <= 70 Then
            dSMaxDewDiffW = 30
        ElseIf dERAirHumW > 70 And dERAirHumW <= 100 Then
            dSMaxDewDiffW = 10 + 20 * (dERAirHumW / 30 - 3.3333333333333335) ^ 2
        ElseIf dERAirHumW > 100 Then
            dSMaxDewDiffW = 10
        Else
            dSMaxDewDiffW = 0
        End If

        ' Large-condensate flag: a gap above the allowed value below 100 °C, or MAXP above 20 at
        ' 100 °C and above.
        bELargeAmountCondensateW = (dETempCW < 100 And dETempDiffW > dSMaxDewDiffW) Or (dETempCW >= 100 And dMaxP > 20)

        ' The dry-path outlet temperatures use the series effectiveness, not the single-unit one
        ' used earlier.
        dSOutletTempDryCW = dSTempCW + dSOperatingW * (dETempCW - dSTempCW)
        dEOutletTempDryCW = dETempCW + dEOperatingW * (dSTempCW - dETempCW)
        dSOutletTempDryKW = 273.15 + dSOutletTempDryCW
        dEOutletTempDryKW = 273.15 + dEOutletTempDryCW


        ' Saturation pressure at the dry series outlets, used only for the exit humidity test
        ' below.
        If dSOutletTempDryCW > 0 Then
            dSOutletTempSaturationPressureW = dPressureP * 10 ^ (dKb1 - dKb2 / dSOutletTempDryKW - dKb3 * Math.Log(dSOutletTempDryKW, 10) - dKb4 * 10 ^ (-dSOutletTempDryKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dSOutletTempDryKW))
        Else
            dSOutletTempSaturationPressureW = dPressureP * 10 ^ (-dKs1 - dKs2 / dSOutletTempDryKW + dKs3 * Math.Log(dSOutletTempDryKW, 10) - dSOutletTempDryKW / dKs4)
        End If

        If dEOutletTempDryCW > 0 Then
            dEOutletTempSaturationPressureW = dPressureP * 10 ^ (dKb1 - dKb2 / dEOutletTempDryKW - dKb3 * Math.Log(dEOutletTempDryKW, 10) - dKb4 * 10 ^ (-dEOutletTempDryKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dEOutletTempDryKW))
        Else
            dEOutletTempSaturationPressureW = dPressureP * 10 ^ (-dKs1 - dKs2 / dEOutletTempDryKW + dKs3 * Math.Log(dEOutletTempDryKW, 10) - dEOutletTempDryKW / dKs4)
        End If

        ' Relative humidity each stream would reach at its dry outlet temperature with unchanged
        ' moisture. A value above 100 means the dry path would oversaturate.
        dSRHumExitW = 100 * (dSWaterVCW * dPressureP / (dSWaterVCW + 0.62198) / dSOutletTempSaturationPressureW)
        dERHumExitW = 100 * (dEWaterVCW * dPressureP / (dEWaterVCW + 0.62198) / dEOutletTempSaturationPressureW)
        ' Sensible duty of the dry series path; CreateResult reports its magnitude divided by
        ' 1000.
        dSHeatCapacityDryW = dSHeatCapacityPowerW * (dSOutletTempDryCW - dSTempCW)
        dEHeatCapacityDryW = dEHeatCapacityPowerW * (dEOutletTempDryCW - dETempCW)

        ' Both non-condensing flags come from the dE stream alone, and only for a dE inlet below
        ' 200 °C.
        bECapNonCondensingW = dERHumExitW > 100 And dETempCW < 200
        bSCapNonCondensingW = bECapNonCondensingW

        ' Wet path for the dS stream: exchange percent = factor × series percent, so 1.046 × 90 ≈
        ' 94. This sets a higher outlet temperature than the dry path: −10 and 20 at 94% give
        ' about 18.2. If the flags are unset, the zeros written here are what CreateResult sees.
        If bSCondDewPointW Or bSCapNonCondensingW Then
            dSExchangeMoistW = dSCondHelpE65W * dSDegreeExchangeW
        Else
            dSExchangeMoistW = 0
        End If

        If bSCondDewPointW Or bSCapNonCondensingW Then
            dSOutletTempWetW = (dSTempCW + dSExchangeMoistW * (dETempCW - dSTempCW) / 100)
        Else
            dSOutletTempWetW = 0
        End If

        If bSCondDewPointW Or bSCapNonCondensingW Then
            dSMoistHeatCapW = (dSOutletTempWetW - dSTempCW) * dSHeatCapacityPowerW
        Else
            dSMoistHeatCapW = 0
        End If

        ' The dE stream loses exactly what the dS stream gains. A rate of 335 W/K over a rise of
        ' 18.2 makes the dE change about −6100 W.
        If bECondDewPointW Or bECapNonCondensingW Then
            dEMoistHeatCapW = -dSMoistHeatCapW
        Else
            dEMoistHeatCapW = 0
        End If

        ' Target enthalpy of the dE outlet: the inlet enthalpy plus the heat change, turned from W
        ' into kJ/h (× 3.6) per kg/h of dry air. −6000 W on 1200 kg/h lowers it by 18 kJ/kg.
        If bECondDewPointW Or bECapNonCondensingW Then
            dEWetExitEnthalbyW = dEEnthalpyW + dEMoistHeatCapW * 3.6 / dEPowerDryW
        Else
            dEWetExitEnthalbyW = 0
        End If

        ' Searches down from the dE inlet state toward the dS inlet temperature until the enthalpy
        ' reaches the target. The wet outlet temperature therefore includes the latent heat
        ' released.
        If bECondDewPointW Or bECapNonCondensingW Then
            dEOutletTemoWetCW = Avkasttemperatur(dSTempCW, dETempCW, dEWaterVCW, dEWetExitEnthalbyW, dPressureP)
        Else
            dEOutletTemoWetCW = 0
        End If

        If bECondDewPointW Or bECapNonCondensingW Then
            dEOutletTempWetKW = 273.15 + dEOutletTemoWetCW
        Else
            dEOutletTempWetKW = 0
        End If

        ' Saturation pressure at the wet outlet, for dESaturationHumidityW below. The field is
        ' overwritten later from the exit temperature, so the humidity ratio must be taken before
        ' that.
        If bECondDewPointW Or bECapNonCondensingW Then
            dESaturationPressureTempW = Metningstrykk(dEOutletTemoWetCW, dPressureP)
        Else
            dESaturationPressureTempW = 0
        End If

        ' Temperature-based exchange percent of the dE stream. Inlets 20 and −10 with a wet outlet
        ' of 2 give 18 / 30 × 100 = 60. Equal inlet temperatures divide by zero, which for a
        ' Double gives Infinity or NaN rather than an exception.
        If bECondDewPointW Or bECapNonCondensingW Then
            dEExchangeMoistDegreeW = (dETempCW - dEOutletTemoWetCW) / (dETempCW - dSTempCW) * 100
        Else
            dEExchangeMoistDegreeW = 0
        End If

        If bECondDewPointW Or bECapNonCondensingW Then
            dESaturationHumidityW = 0.62198 * dESaturationPressureTempW / (dPressureP - dESaturationPressureTempW)
        Else
            dESaturationHumidityW = 0
        End If


        ' The exit temperature is the wet result when either flag is set, otherwise the dry series
        ' result.
        If bSCondDewPointW Or bSCapNonCondensingW Then
            dSExitTempCW = dSOutletTempWetW
        Else
            dSExitTempCW = dSOutletTempDryCW
        End If

        If bECondDewPointW Or bECapNonCondensingW Then
            dEExitTempCW = dEOutletTemoWetCW
        Else
            dEExitTempCW = dEOutletTempDryCW
        End If

        dSExitTempKW = 273.15 + dSExitTempCW
        dEExitTempKW = 273.15 + dEExitTempCW

        ' Saturation pressure at the final exit temperatures, used for the reported exit relative
        ' humidity.
        If dSExitTempCW > 0 Then
            dSSaturationPressureTempW = dPressureP * 10 ^ (dKb1 - dKb2 / dSExitTempKW - dKb3 * Math.Log(dSExitTempKW, 10) - dKb4 * 10 ^ (-dSExitTempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dSExitTempKW))
        Else
            dSSaturationPressureTempW = dPressureP * 10 ^ (-dKs1 - dKs2 / dSExitTempKW + dKs3 * Math.Log(dSExitTempKW, 10) - dSExitTempKW / dKs4)
        End If

        If dEExitTempCW > 0 Then
            dESaturationPressureTempW = dPressureP * 10 ^ (dKb1 - dKb2 / dEExitTempKW - dKb3 * Math.Log(dEExitTempKW, 10) - dKb4 * 10 ^ (-dEExitTempKW / dKb5) + dKb6 * 10 ^ (-dKb7 / dEExitTempKW))
        Else
            dESaturationPressureTempW = dPressureP * 10 ^ (-dKs1 - dKs2 / dEExitTempKW + dKs3 * Math.Log(dEExitTempKW, 10) - dEExitTempKW / dKs4)
        End If

        ' Outlet moisture of the dE stream: the enthalpy-implied ratio (i − 1.006·t) / (2501 +
        ' 1.8·t), capped at saturation at the wet outlet. Its difference from the inlet ratio is
        ' the condensate. The dS stream's moisture never changes in winter.
        If bECondDewPointW Or bECapNonCondensingW Then
            dEOutletMoistureW = Math.Min(dESaturationHumidityW, (dEWetExitEnthalbyW - 1.006 * dEOutletTemoWetCW) / (2501 + 1.8 * dEOutletTemoWetCW))
        Else
            dEOutletMoistureW = dEWaterVCW
        End If

        dSOutletMoistureW = dSWaterVCW

        ' Volume at the exit state, always computed from the given flow times 1.2, whatever
        ' iBaseMode is.
        dSOperatingVolumeW = (dSStdAirW * 1.2) / (dPressureP * (1 + dSOutletMoistureW) / (1 + 1.6078 * dSOutletMoistureW) / (287.055 * dSExitTempKW))
        dEOperatingVolumeW = (dEStdAirW * 1.2) / (dPressureP * (1 + dEOutletMoistureW) / (1 + 1.6078 * dEOutletMoistureW) / (287.055 * dEExitTempKW))

        dSRHumidityW = 100 * (dSOutletMoistureW * dPressureP / (dSOutletMoistureW + 0.62198) / dSSaturationPressureTempW)
        dERHumidityW = 100 * (dEOutletMoistureW * dPressureP / (dEOutletMoistureW + 0.62198) / dESaturationPressureTempW)

        ' Condensate is the moisture drop times the dry-air mass flow; it is zero when the dry
        ' path applies.
        dSCondensationW = (dSWaterVCW - dSOutletMoistureW) * dSPowerDryW
        dECondensationW = (dEWaterVCW - dEOutletMoistureW) * dEPowerDryW

        ' Replaces the earlier outlet enthalpies with plain moist-air enthalpy at the final exit
        ' state; CreateResult reports these.
        dSDryEnthalpyW = (1.006 * dSExitTempCW + dSOutletMoistureW * (2501 + 1.8 * dSExitTempCW))
        dEDryEnthalpyW = (1.006 * dEExitTempCW + dEOutletMoistureW * (2501 + 1.8 * dEExitTempCW))

        ' Pressure drop grows with velocity^1.4, multiplied by FactorDP, 30 and the series count:
        ' a velocity of 2 gives 30 × 2.639 ≈ 79 at factor 1. In winter only the dE stream gets the
        ' 10% wet surcharge, and only when it condenses.
        dSPressureDropDryW = iNoInSeriesP * iTabG40 * 30 * (dSAIRVelocityPWTW) ^ 1.4
        dSPressureDropWetW = dSPressureDropDryW

        If dECondensationW > 0 Then
            dHelp1 = 1.1
        Else
            dHelp1 = 1
        End If

        dEPressureDropDryW = iNoInSeriesP * iTabG40 * 30 * (dEAIRVelocityPWTW) ^ 1.4
        dEPressureDropWetW = iNoInSeriesP * iTabG40 * 30 * (dEAIRVelocityPWTW) ^ 1.4 * dHelp1

        ' The nominal drop replaces the velocity with mass / 1.2 over the area dAirFlow /
        ' velocity, which is the velocity at density 1.2. In modes other than 2 that equals the
        ' given flow over the area.
        dSPressureDropNomW = iNoInSeriesP * iTabG40 * 30 * (dSMassesstromtotW / 1.2 / (dSAirFlowW / dSAIRVelocityPWTW)) ^ 1.4
        dEPressureDropNomW = iNoInSeriesP * iTabG40 * 30 * (dEMassesstromtotW / 1.2 / (dEAirFlowW / dEAIRVelocityPWTW)) ^ 1.4

    End Sub
    ''' <summary>
    ''' Mirrors CalcWinter with the streams' roles swapped. The dS stream is tested for condensation
    ''' against the dE inlet temperature and its NTU is area-based, while the dE stream's NTU comes
    ''' from phi. Effectiveness is computed for dE first and carried to dS through the capacity
    ''' ratio. Only the dS stream can get the wet pressure-drop surcharge.
    ''' </summary>
    Private Sub CalcSummer(dWidthP As Double, dSAirflowSP As Double, dSTempSP As Double, dSRHumSP As Double, dEAirflowSP As Double, dETempSP As Double, dERHumSP As Double, dPressureP As Double, dHBreiteP As Double, dFThickP As Double, dKantegesP As Double, dKanteeinzP As Double, dPlateTypeP As Double, dPlateAbstandKP As Double, dMaxP As Double, dAnstromoldP As Double, dPaketBreiteP As Double, dT12P As Double, iNoInSeriesP As Integer, iBaseMode As Integer, dBaseDens As Double, dCorrEta As Double)

        ' Nom Value and °C to °K
        dSStdAirS = dSAirflowSP
        dEStdAirS = dEAirflowSP
        dSTempCS = dSTempSP
        dETempCS = dETempSP
        dSTempKS = dSTempCS + 273.15
        dETempKS = dETempCS + 273.15

        If dSTempCS > 0 Then
            dSPDMS = dPressureP * 10 ^ (dKb1 - dKb2 / dSTempKS - dKb3 * Math.Log(dSTempKS, 10) - dKb4 * 10 ^ (-dSTempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dSTempKS))
        Else
            dSPDMS = dPressureP * 10 ^ (-dKs1 - dKs2 / dSTempKS + dKs3 * Math.Log(dSTempKS, 10) - dSTempKS / dKs4)
        End If

        If dETempCS > 0 Then
            dEPDMS = dPressureP * 10 ^ (dKb1 - dKb2 / dETempKS - dKb3 * Math.Log(dETempKS, 10) - dKb4 * 10 ^ (-dETempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dETempKS))
        Else
            dEPDMS = dPressureP * 10 ^ (-dKs1 - dKs2 / dETempKS + dKs3 * Math.Log(dETempKS, 10) - dETempKS / dKs4)
        End If


        dSRAirHumS = dSRHumSP
        dERAirHumS = dERHumSP

        If dSRAirHumS = 0 Then
            dSRAirHumS = 0.001
        End If

        If dERAirHumS = 0 Then
            dERAirHumS = 0.001
        End If

        dSWaterVCS = 0.62198 * (dSPDMS * dSRAirHumS / 100 / (dPressureP - dSPDMS * dSRAirHumS / 100))
        dEWaterVCS = 0.62198 * (dEPDMS * dERAirHumS / 100 / (dPressureP - dEPDMS * dERAirHumS / 100))
        dSEnthalpyS = 1.006 * dSTempCS + dSWaterVCS * (2501 + 1.8 * dSTempCS)
        dEEnthalpyS = 1.006 * dETempCS + dEWaterVCS * (2501 + 1.8 * dETempCS)

        dSAirDensityS = dPressureP * (1 + dSWaterVCS) / (1 + 1.6078 * dSWaterVCS) / (287.055 * dSTempKS)
        dEAirDensityS = dPressureP * (1 + dEWaterVCS) / (1 + 1.6078 * dEWaterVCS) / (287.055 * dETempKS)

        'Rb/Spez.DicheBerechnung standard_vol
        If iBaseMode = 2 Then 'STD
            dSAirFlowS = dSStdAirS
            dEAirFlowS = dEStdAirS
        ElseIf iBaseMode = 1 Then 'air density
            dSAirFlowS = dSStdAirS * 1.293 / dSAirDensityS
            dEAirFlowS = dEStdAirS * 1.293 / dEAirDensityS
        ElseIf iBaseMode = 0 Then 'Fuktig luft
            dSAirFlowS = dSStdAirS * 1.2 / dSAirDensityS
            dEAirFlowS = dEStdAirS * 1.2 / dEAirDensityS
        Else
            dSAirFlowS = dSStdAirS * dBaseDens / dSAirDensityS
            dEAirFlowS = dEStdAirS * dBaseDens / dEAirDensityS
        End If

        dSMassesstromtotS = dSAirFlowS * dSAirDensityS
        dEMassesstromtotS = dEAirFlowS * dEAirDensityS

        dSPowerDryS = dSMassesstromtotS / (1 + dSWaterVCS)
        dEPowerDryS = dEMassesstromtotS / (1 + dEWaterVCS)
        dSMassFlowS = dSMassesstromtotS - dSPowerDryS
        dEMassFlowS = dEMassesstromtotS - dEPowerDryS

        dSHeatCapacityS = (1.006 * dSPowerDryS + 1.8 * dSMassFlowS) / dSMassesstromtotS
        dEHeatCapacityS = (1.006 * dEPowerDryS + 1.8 * dEMassFlowS) / dEMassesstromtotS
        dSHeatCapacityPowerS = dSMassesstromtotS * dSHeatCapacityS / 3.6
        dEHeatCapacityPowerS = dEMassesstromtotS * dEHeatCapacityS / 3.6

        dSAirSpeed90S = dSAirFlowS / (dWidthP / 1000 * iTabF40 / 1000) / 3600
        dEAirSpeed90S = dEAirFlowS / (dWidthP / 1000 * iTabF40 / 1000) / 3600

        dSAirSpeed45S = dSAirSpeed90S * Math.Sqrt(2)
        dEAirSpeed45S = dEAirSpeed90S * Math.Sqrt(2)

        dSAirSpeedOldS = dSAirFlowS / dAnstromoldP / 3600
        dEAirSpeedOldS = dEAirFlowS / dAnstromoldP / 3600
        ' dHelp1 is 0 as called from Work, and dHelp2 removes 10 per packet for a Type below 25.
        ' These overwrite whatever winter left in the shared fields.
        If iTabA1 < 80 Then
            dHelp1 = 0
        Else
            dHelp1 = 5 * dT12P
        End If

        If iTabA41 < 25 Then
            dHelp2 = 10 * dT12P
        Else
            dHelp2 = 0
        End If

        dSAIRVelocityPWTS = dSAirFlowS / (0.45 * (iTabD40 / 1000) * ((dWidthP - dHelp1 - dHelp2) / 1000)) / 3600
        dEAIRVelocityPWTS = dEAirFlowS / (0.45 * (iTabD40 / 1000) * ((dWidthP - dHelp1 - dHelp2) / 1000)) / 3600


        ' Same hydraulic-diameter rule as winter, written separately for each stream.
        If dPlateTypeP > 4 Then
            dSDHydrS = dPlateAbstandKP
        Else
            dSDHydrS = 2 * dPlateAbstandKP
        End If
        If dPlateTypeP > 4 Then
            dEDHydrS = dPlateAbstandKP
        Else
            dEDHydrS = 2 * dPlateAbstandKP
        End If

        dSLDHydrS = dKantegesP / dSDHydrS
        dELDHydrS = dKantegesP / dEDHydrS


        dSKS = 1 + (dSDHydrS / dKanteeinzP) ^ (2 / 3)
        dEKS = 1 + (dEDHydrS / dKanteeinzP) ^ (2 / 3)
        ' Written from the dS side, but again both values equal the mean of the two inlet
        ' temperatures.
        dSTempValueS = dSTempCS - 0.5 * (dSTempCS - dETempCS)
        dETempValueS = dETempCS + 0.5 * (dSTempCS - dETempCS)
        dSDensityS = dPressureP * (1 + dSTempKS) / (1 + 1.6078 * dSTempKS) / (287.055 * (273.15 + dSTempValueS))
        dEDensityS = dPressureP * (1 + dETempKS) / (1 + 1.6078 * dETempKS) / (287.055 * (273.15 + dETempValueS))

        dSPrandtlS = 0.0000007 * dSTempValueS ^ 2 - 0.0002 * dSTempValueS + 0.718
        dEPrandtlS = 0.0000007 * dETempValueS ^ 2 - 0.0002 * dETempValueS + 0.718

        dSAirKinematicS = (0.0933 * dSTempValueS + 13.748) * 0.000001
        dEAirKinematicS = (0.0933 * dETempValueS + 13.748) * 0.000001

        dSReynoldsS = dSAIRVelocityPWTS * dSDHydrS / 1000 / dSAirKinematicS
        dEReynoldsS = dEAIRVelocityPWTS * dEDHydrS / 1000 / dEAirKinematicS

        ' Both streams get the same plate factor, because both blocks use the same single edge
        ' length.
        If dKanteeinzP < 300 Then
            dSBFactorS = ((dKanteeinzP / 100 + 1) / 15) ^ 0.5
        ElseIf dKanteeinzP >= 300 And dKanteeinzP < 400 Then
            dSBFactorS = ((3 * (dKanteeinzP / 100) - 5) / 15) ^ 0.5
        Else
            dSBFactorS = ((2 * (dKanteeinzP / 100) - 1) / 15) ^ 0.5
        End If
        If dKanteeinzP < 300 Then
            dEBFactorS = ((dKanteeinzP / 100 + 1) / 15) ^ 0.5
        ElseIf dKanteeinzP >= 300 And dKanteeinzP < 400 Then
            dEBFactorS = ((3 * (dKanteeinzP / 100) - 5) / 15) ^ 0.5
        Else
            dEBFactorS = ((2 * (dKanteeinzP / 100) - 1) / 15) ^ 0.5
        End If

        If dPlateTypeP < 5 Then
            dSFactorS = dSBFactorS
        Else
            dSFactorS = 1
        End If
        If dPlateTypeP < 5 Then
            dEFactorS = dEBFactorS
        Else
            dEFactorS = 1
        End If

        If dPlateTypeP < 5 Then
            dSNulamS = (336 + 28.6 * dSReynoldsS * dSPrandtlS * (dSDHydrS / dKantegesP)) ^ 0.333333
        Else
            dSNulamS = (65 + 5.55 * dSReynoldsS * dSPrandtlS * (dSDHydrS / dKantegesP)) ^ 0.33333
        End If
        If dPlateTypeP < 5 Then
            dENulamS = (336 + 28.6 * dEReynoldsS * dEPrandtlS * (dEDHydrS / dKantegesP)) ^ 0.333333
        Else
            dENulamS = (65 + 5.55 * dEReynoldsS * dEPrandtlS * (dEDHydrS / dKantegesP)) ^ 0.33333
        End If

        If dPlateTypeP < 5 Then
            dSNuturbS = 0.027 * (dSReynoldsS ^ (0.86) - 100) * dSPrandtlS ^ 0.4
        Else
            dSNuturbS = 0.023 * (dSReynoldsS ^ (0.84) - 100) * dSPrandtlS ^ 0.4
        End If
        If dPlateTypeP < 5 Then
            dENuturbS = 0.027 * (dEReynoldsS ^ (0.86) - 100) * dEPrandtlS ^ 0.4
        Else
            dENuturbS = 0.023 * (dEReynoldsS ^ (0.84) - 100) * dEPrandtlS ^ 0.4
        End If

        dSNusseltS = (((dSNulamS ^ 2 + dSNuturbS ^ 2) ^ 0.5 * (1 + (dSDHydrS / dKantegesP) ^ (0.6666)))) * dSFactorS
        dENusseltS = (((dENulamS ^ 2 + dENuturbS ^ 2) ^ 0.5 * (1 + (dEDHydrS / dKantegesP) ^ (0.6666)))) * dEFactorS

        dSAirConductivityS = (0.0748 * dSTempValueS + 24.083) * 0.001
        dEAirConductivityS = (0.0748 * dETempValueS + 24.083) * 0.001
        dSHeatTransferS = dSNusseltS * dSAirConductivityS / (dSDHydrS / 1000)
        dEHeatTransferS = dENusseltS * dEAirConductivityS / (dEDHydrS / 1000)
        ' Summer assigns the shared coefficient to the dE field first and copies it to dS; the
        ' value is the same either way.
        dEHeatTransmittanceS = 1 / (1 / dSHeatTransferS + 1 / dEHeatTransferS + dFThickP / 220000)
        dSHeatTransmittanceS = dEHeatTransmittanceS

        If iTabA41 < 25 Then
            dHelp1 = 0.99
        Else
            dHelp1 = 1
        End If

        dSPHIS = (0.973 * (86 * dSAIRVelocityPWTS ^ -0.06)) / 100 * dHelp1
        dEPHIS = (0.973 * (86 * dEAIRVelocityPWTS ^ -0.06)) / 100 * dHelp1

        ' Roles swap from winter: the area-based NTU divides by the dS capacity rate, and the
        ' phi-based NTU belongs to dE.
        dSNTUS = (dSHeatTransmittanceS * 1 * dT12P * Math.Round((dPaketBreiteP / dT12P - dHBreiteP) / (dPlateAbstandKP + dFThickP), 0) * ((dKanteeinzP ^ 2) / 1000000)) / dSHeatCapacityPowerS
        dENTUS = 1 / (1 / dEPHIS - 1)

        dSRS = dSHeatCapacityPowerS / dEHeatCapacityPowerS
        dERS = dEHeatCapacityPowerS / dSHeatCapacityPowerS

        ' Effectiveness is computed for dE from dERS and dENTUS; dS then gets ε_E × R_E from the
        ' same energy balance.
        If dERS = 1 Then
            dEOpCharS = ((dENTUS / (1 + dENTUS))) * dCorrEta
        Else
            dEOpCharS = ((1 - Math.Exp(-(1 - dERS) * dENTUS)) / (1 - dERS * Math.Exp(-(1 - dERS) * dENTUS))) * dCorrEta
        End If
        dSOpCharS = dEOpCharS * dERS
        dSEfficiencyS = dSOpCharS * 100
        dEEfficiencyS = dEOpCharS * 100

        ' Single-unit outlet temperatures, in the same form as winter.
        dSOutletTempCS = dSTempCS + dSOpCharS * (dETempCS - dSTempCS)
        dEOutletTempCS = dETempCS + dEOpCharS * (dSTempCS - dETempCS)

        dSOutletTempKS = dSOutletTempCS + 273.15
        dEOutletTempKS = dEOutletTempCS + 273.15

        If dSOutletTempCS > 0 Then
            dSPDM2S = dPressureP * 10 ^ (dKb1 - dKb2 / dSOutletTempKS - dKb3 * Math.Log(dSOutletTempKS, 10) - dKb4 * 10 ^ (-dSOutletTempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dSOutletTempKS))
        Else
            dSPDM2S = dPressureP * 10 ^ (-dKs1 - dKs2 / dSOutletTempKS + dKs3 * Math.Log(dSOutletTempKS, 10) - dSOutletTempKS / dKs4)
        End If

        If dEOutletTempCS > 0 Then
            dEPDM2S = dPressureP * 10 ^ (dKb1 - dKb2 / dEOutletTempKS - dKb3 * Math.Log(dEOutletTempKS, 10) - dKb4 * 10 ^ (-dEOutletTempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dEOutletTempKS))
        Else
            dEPDM2S = dPressureP * 10 ^ (-dKs1 - dKs2 / dEOutletTempKS + dKs3 * Math.Log(dEOutletTempKS, 10) - dEOutletTempKS / dKs4)
        End If

        dSSaturatedWaterS = 0.62198 * dSPDM2S / (dPressureP - dSPDM2S)
        dESaturatedWaterS = 0.62198 * dEPDM2S / (dPressureP - dEPDM2S)
        dSWaterContentS = dSWaterVCS
        dEWaterContentS = dEWaterVCS

        ' Outlet enthalpy chosen by saturation state as in winter; it is also replaced at the end
        ' of the sub.
        If dSOutletTempCS >= 100 Or dSWaterContentS < dSSaturatedWaterS Then
            dSDryEnthalpyS = 1.006 * dSOutletTempCS + dSWaterVCS * (2501 + 1.8 * dSOutletTempCS)
        ElseIf dSOutletTempCS >= 0 Then
            dSDryEnthalpyS = 1.006 * dSOutletTempCS + dSSaturatedWaterS * (2501 + 1.8 * dSOutletTempCS) + (dSWaterVCS - dSSaturatedWaterS) * 4.19 * dSOutletTempCS
        Else
            dSDryEnthalpyS = 1.006 * dSOutletTempCS + dSSaturatedWaterS * (2501 + 1.8 * dSOutletTempCS) + (dSWaterVCS - dSSaturatedWaterS) * (2.05 * dSOutletTempCS - 333)
        End If

        If dEOutletTempCS >= 100 Or dEWaterContentS < dESaturatedWaterS Then
            dEDryEnthalpyS = 1.006 * dEOutletTempCS + dEWaterVCS * (2501 + 1.8 * dEOutletTempCS)
        ElseIf dEOutletTempCS >= 0 Then
            dEDryEnthalpyS = 1.006 * dEOutletTempCS + dESaturatedWaterS * (2501 + 1.8 * dEOutletTempCS) + (dEWaterVCS - dESaturatedWaterS) * 4.19 * dEOutletTempCS
        Else
            dEDryEnthalpyS = 1.006 * dEOutletTempCS + dESaturatedWaterS * (2501 + 1.8 * dEOutletTempCS) + (dEWaterVCS - dESaturatedWaterS) * (2.05 * dEOutletTempCS - 333)
        End If

        dSRHumS = 100 * dSWaterContentS * dPressureP / (dSWaterContentS + 0.62198) / dSPDM2S
        dERHumS = 100 * dEWaterContentS * dPressureP / (dEWaterContentS + 0.62198) / dEPDM2S
        dSTDryEffectS = dSHeatCapacityPowerS * (dSOutletTempCS - dSTempCS)
        dETDryEffectS = dEHeatCapacityPowerS * (dEOutletTempCS - dETempCS)
        ' Summer takes the dew point of the dS inlet, since that stream may condense against the
        ' dE inlet temperature.
        dSPPressureS = dSPDMS * dSRAirHumS / 100


        If dSTempCS > 0 Then
            dSDewTempS = (37.58 - (4042.9 / (Math.Log(dSPPressureS, Math.E) - 23.5771))) - 273.15
        Else
            dSDewTempS = (6.09 + 12.608 * Math.Log(dSPPressureS / 1000, Math.E) + 0.4959 * (Math.Log(dSPPressureS / 1000, Math.E)) ^ 2)
        End If
        ' Positive when the dE inlet is colder than the dS stream's dew point.
        dSTempDiffS = dSDewTempS - dETempCS

        ' Series correction as in winter; at exactly R = 1 the fixed 0.9999 is used.
        If dSRS = 1 Then
            dSOperatingS = 0.9999
        Else
            dSOperatingS = 1 - ((dSRS - 1) / (dSRS - (((1 - dSRS * dSOpCharS) / (1 - dSOpCharS)) ^ iNoInSeriesP)))
        End If
        If dERS = 1 Then
            dEOperatingS = 0.9999
        Else
            dEOperatingS = 1 - ((dERS - 1) / (dERS - (((1 - dERS * dEOpCharS) / (1 - dEOpCharS)) ^ iNoInSeriesP)))
        End If
        dSDegreeExchangeS = 100 * dSOperatingS
        dEDegreeExchangeS = 100 * dEOperatingS

        ' Same estimate as winter, but driven by the dS stream's humidity and dew-point gap.
        If dSTempCS >= 100 Then
            dECondHelp1S = 1
        Else
            dECondHelp1S = (-0.0025 * dSRAirHumS + 1.15) * dSRAirHumS / 100 * 0.041666666666666664 * (dSTempDiffS - 0.0028 * (100 - dSRAirHumS) ^ 2)
        End If

        If dECondHelp1S < 0 Then
            dECondHelp2S = 0
        ElseIf dECondHelp1S > 0.25 Then
            dECondHelp2S = 0.25
        Else
            dECondHelp2S = dECondHelp1S
        End If

        ' Scaled by the dE series percentage, because the wet path moves the dE stream's outlet
        ' temperature.
        dECondHelp3S = (1 - (dEDegreeExchangeS / 100) ^ 3) * dECondHelp2S + 1

        If dECondHelp3S >= 99 / dEDegreeExchangeS Then
            dECondHelpE65S = 99 / dEDegreeExchangeS
        Else
            dECondHelpE65S = dECondHelp3S
        End If
        ' Summer sets the dE flag first and copies it to dS.
        bECondDewPointS = dECondHelpE65S > 1
        bSCondDewPointS = bECondDewPointS

        If dSRAirHumS <= 70 Then
            dEMaxDewDiffS = 30
        ElseIf dSRAirHumS > 70 And dSRAirHumS <= 100 Then
            dEMaxDewDiffS = 10 + 20 * (dSRAirHumS / 30 - 3.3333333333333335) ^ 2
        ElseIf dSRAirHumS > 100 Then
            dEMaxDewDiffS = 10
        Else
            dEMaxDewDiffS = 0
        End If

        ' Same large-condensate test as winter, applied to the dS stream's gap and inlet
        ' temperature.
        bSLargeAmountCondensateS = (dSTempCS < 100 And dSTempDiffS > dEMaxDewDiffS) Or (dSTempCS >= 100 And dMaxP > 20)
        dSOutletTempDryCS = dSTempCS + dSOperatingS * (dETempCS - dSTempCS)
        dEOutletTempDryCS = dETempCS + dEOperatingS * (dSTempCS - dETempCS)
        dSOutletTempDryKS = 273.15 + dSOutletTempDryCS
        dEOutletTempDryKS = 273.15 + dEOutletTempDryCS


        If dSOutletTempDryCS > 0 Then
            dSOutletTempSaturationPressureS = dPressureP * 10 ^ (dKb1 - dKb2 / dSOutletTempDryKS - dKb3 * Math.Log(dSOutletTempDryKS, 10) - dKb4 * 10 ^ (-dSOutletTempDryKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dSOutletTempDryKS))
        Else
            dSOutletTempSaturationPressureS = dPressureP * 10 ^ (-dKs1 - dKs2 / dSOutletTempDryKS + dKs3 * Math.Log(dSOutletTempDryKS, 10) - dSOutletTempDryKS / dKs4)
        End If

        If dEOutletTempDryCS > 0 Then
            dEOutletTempSaturationPressureS = dPressureP * 10 ^ (dKb1 - dKb2 / dEOutletTempDryKS - dKb3 * Math.Log(dEOutletTempDryKS, 10) - dKb4 * 10 ^ (-dEOutletTempDryKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dEOutletTempDryKS))
        Else
            dEOutletTempSaturationPressureS = dPressureP * 10 ^ (-dKs1 - dKs2 / dEOutletTempDryKS + dKs3 * Math.Log(dEOutletTempDryKS, 10) - dEOutletTempDryKS / dKs4)
        End If

        ' Dry-outlet humidity for both streams; only the dS value decides the non-condensing
        ' flags.
        dSRHumExitS = 100 * (dSWaterVCS * dPressureP / (dSWaterVCS + 0.62198) / dSOutletTempSaturationPressureS)
        dERHumExitS = 100 * (dEWaterVCS * dPressureP / (dEWaterVCS + 0.62198) / dEOutletTempSaturationPressureS)
        dSHeatCapacityDryS = dSHeatCapacityPowerS * (dSOutletTempDryCS - dSTempCS)
        dEHeatCapacityDryS = dEHeatCapacityPowerS * (dEOutletTempDryCS - dETempCS)
        bSCapNonCondensingS = dSRHumExitS > 100 And dSTempCS < 200
        bECapNonCondensingS = bSCapNonCondensingS

        ' Wet path mirrored: the dE stream's outlet temperature moves by factor × percent toward
        ' the dS inlet, and its heat change is charged to the dS stream with the opposite sign.
        If bECondDewPointS Or bECapNonCondensingS Then
            dEExchangeMoistS = dECondHelpE65S * dEDegreeExchangeS
        Else
            dEExchangeMoistS = 0
        End If

        If bECondDewPointS Or bECapNonCondensingS Then
            dEOutletTempWetS = dETempCS + dEExchangeMoistS * (dSTempCS - dETempCS) / 100
        Else
            dEOutletTempWetS = 0
        End If
        If bECondDewPointS Or bECapNonCondensingS Then
            dEMoistHeatCapS = (dEOutletTempWetS - dETempCS) * dEHeatCapacityPowerS
        Else
            dEMoistHeatCapS = 0
        End If
        If bSCondDewPointS Or bSCapNonCondensingS Then
            dSMoistHeatCapS = -dEMoistHeatCapS
        Else
            dSMoistHeatCapS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            ' The dS stream's heat change is turned from W into kJ/kg per kg/h of dS dry air, as
            ' in winter.
            dSWetExitEnthalbyS = dSEnthalpyS + dSMoistHeatCapS * 3.6 / dSPowerDryS
        Else
            dSWetExitEnthalbyS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            ' Arguments: t1 is the dE inlet temperature the search heads toward, t3 and x3 are the
            ' dS inlet state, and i4 is the target enthalpy.
            dSOutletTemoWetCS = Avkasttemperatur(dETempCS, dSTempCS, dSWaterVCS, dSWetExitEnthalbyS, dPressureP)
        Else
            dSOutletTemoWetCS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            dSOutletTempWetKS = 273.15 + dSOutletTemoWetCS
        Else
            dSOutletTempWetKS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            ' As in winter, dSSaturationHumidityS reads this Metningstrykk value before the
            ' exit-temperature formula below overwrites the field.
            dSSaturationPressureTempS = Metningstrykk(dSOutletTemoWetCS, dPressureP)
        Else
            dSSaturationPressureTempS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            ' Temperature-based percentage of the dS stream, reported as OEtafZL2. Equal inlet
            ' temperatures divide by zero.
            dSExchangeMoistDegreeS = (dSTempCS - dSOutletTemoWetCS) / (dSTempCS - dETempCS) * 100
        Else
            dSExchangeMoistDegreeS = 0
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            dSSaturationHumidityS = 0.62198 * dSSaturationPressureTempS / (dPressureP - dSSaturationPressureTempS)
        Else
            dSSaturationHumidityS = 0
        End If


        ' The dS exit uses the enthalpy-search result and the dE exit uses the linear wet
        ' temperature, the reverse of winter.
        If bSCondDewPointS Or bSCapNonCondensingS Then
            dSExitTempCS = dSOutletTemoWetCS
        Else
            dSExitTempCS = dSOutletTempDryCS
        End If

        If bECondDewPointS Or bECapNonCondensingS Then
            dEExitTempCS = dEOutletTempWetS
        Else
            dEExitTempCS = dEOutletTempDryCS
        End If

        dSExitTempKS = 273.15 + dSExitTempCS
        dEExitTempKS = 273.15 + dEExitTempCS


        If dSExitTempCS > 0 Then
            dSSaturationPressureTempS = dPressureP * 10 ^ (dKb1 - dKb2 / dSExitTempKS - dKb3 * Math.Log(dSExitTempKS, 10) - dKb4 * 10 ^ (-dSExitTempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dSExitTempKS))
        Else
            dSSaturationPressureTempS = dPressureP * 10 ^ (-dKs1 - dKs2 / dSExitTempKS + dKs3 * Math.Log(dSExitTempKS, 10) - dSExitTempKS / dKs4)
        End If
        If dEExitTempCS > 0 Then
            dESaturationPressureTempS = dPressureP * 10 ^ (dKb1 - dKb2 / dEExitTempKS - dKb3 * Math.Log(dEExitTempKS, 10) - dKb4 * 10 ^ (-dEExitTempKS / dKb5) + dKb6 * 10 ^ (-dKb7 / dEExitTempKS))
        Else
            dESaturationPressureTempS = dPressureP * 10 ^ (-dKs1 - dKs2 / dEExitTempKS + dKs3 * Math.Log(dEExitTempKS, 10) - dEExitTempKS / dKs4)
        End If

        If bSCondDewPointS Or bSCapNonCondensingS Then
            ' Moisture of the dS outlet, capped at saturation; the dE moisture stays at its inlet
            ' value.
            dSOutletMoistureS = Math.Min(dSSaturationHumidityS,
                                        (dSWetExitEnthalbyS - 1.006 * dSOutletTemoWetCS) /
                                        (2501 + 1.8 * dSOutletTemoWetCS))
        Else
            dSOutletMoistureS = dSWaterVCS
        End If

        dEOutletMoistureS = dEWaterVCS
        ' Exit volumes from the given flow times 1.2 at exit density, as in winter.
        dSOperatingVolumeS = (dSStdAirS * 1.2) / (dPressureP * (1 + dSOutletMoistureS) / (1 + 1.6078 * dSOutletMoistureS) / (287.055 * dSExitTempKS))
        dEOperatingVolumeS = (dEStdAirS * 1.2) / (dPressureP * (1 + dEOutletMoistureS) / (1 + 1.6078 * dEOutletMoistureS) / (287.055 * dEExitTempKS))
        dSRHumidityS = 100 * (dSOutletMoistureS * dPressureP / (dSOutletMoistureS + 0.62198) / dSSaturationPressureTempS)
        dERHumidityS = 100 * (dEOutletMoistureS * dPressureP / (dEOutletMoistureS + 0.62198) / dESaturationPressureTempS)
        dSDryEnthalpyS = (1.006 * dSExitTempCS + dSOutletMoistureS * (2501 + 1.8 * dSExitTempCS))
        dEDryEnthalpyS = (1.006 * dEExitTempCS + dEOutletMoistureS * (2501 + 1.8 * dEExitTempCS))
        ' Condensate can be nonzero only on the dS stream, whose moisture can drop.
        dSCondensationS = (dSWaterVCS - dSOutletMoistureS) * dSPowerDryS
        dECondensationS = (dEWaterVCS - dEOutletMoistureS) * dEPowerDryS

        ' The wet surcharge goes on the dS stream here and depends on its own condensate.
        If dSCondensationS > 0 Then
            dHelp1 = 1.1
        Else
            dHelp1 = 1
        End If

        dSPressureDropDryS = iNoInSeriesP * iTabG40 * 30 * (dSAIRVelocityPWTS) ^ 1.4
        dSPressureDropWetS = iNoInSeriesP * iTabG40 * 30 * (dSAIRVelocityPWTS) ^ 1.4 * dHelp1

        ' The dE stream gets no wet surcharge in summer.
        dEPressureDropDryS = iNoInSeriesP * iTabG40 * 30 * (dEAIRVelocityPWTS) ^ 1.4
        dEPressureDropWetS = dEPressureDropDryS

        dSPressureDropNomS = iNoInSeriesP * iTabG40 * 30 * (dSMassesstromtotS / 1.2 / (dSAirFlowS / dSAIRVelocityPWTS)) ^ 1.4
        dEPressureDropNomS = iNoInSeriesP * iTabG40 * 30 * (dEMassesstromtotS / 1.2 / (dEAirFlowS / dEAIRVelocityPWTS)) ^ 1.4

    End Sub

    ''' <summary>
    ''' Writes both seasons into the IDataset: outputs ending in 1 come from winter fields and those
    ''' ending in 2 from summer fields, with dS feeding the ZL names and dE the AL names. Most
    ''' values pass through Helper.RMe with a second argument of 0, 2 or 3. It also fills the
    ''' layout, tube and bypass data and the weight. When both relative-humidity inputs of a season
    ''' were zero, it blanks that season's humidity outputs.
    ''' </summary>
    Private Sub CreateResult(oOut As braretia.Eng.Hol.IDataset,
                             oPTBase As Hol.PTBaseData,
                             oPar As Dictionary(Of String, Object),
                             dWidthP As Double,
                             dSAirflowSP As Double,
                             dSTempSP As Double,
                             dSRHumSP As Double,
                             dEAirflowSP As Double,
                             dETempSP As Double,
                             dERHumSP As Double,
                             dPressureP As Double,
                             dHKanteP As Double,
                             dHBreiteP As Double,
                             dFThickP As Double,
                             dKantegesP As Double,
                             dKanteeinzP As Double,
                             dDiagonalBlockP As Double,
                             dPlateTypeP As Double,
                             dPlateAbstandP As Double,
                             dPlateAbstandKP As Double,
                             dAnstromoldP As Double,
                             dPaketBreiteP As Double,
                             dBreiteEinzelP As Double,
                             dT12P As Double,
                             iNoInSeriesP As Integer,
                             dBypLenP As Double)

        With oOut

            .OCalc = 1
            'Pressure drop
            .ODpafZL1 = Helper.RMe(dSPressureDropWetW, 0)
            .ODpafAL1 = Helper.RMe(dEPressureDropWetW, 0)
            .ODpafZL2 = Helper.RMe(dSPressureDropWetS, 0)
            .ODpafAL2 = Helper.RMe(dEPressureDropWetS, 0)
            ' Nominal drops pair dS with ODPN2x and dE with ODPN1x; the second digit is the season
            ' (1 winter, 2 summer).
            .ODPN21 = Helper.RMe(dSPressureDropNomW, 0)
            .ODPN11 = Helper.RMe(dEPressureDropNomW, 0)
            .ODPN22 = Helper.RMe(dSPressureDropNomS, 0)
            .ODPN12 = Helper.RMe(dEPressureDropNomS, 0)

            .ODpatZL1 = Helper.RMe(dSPressureDropDryW, 0)
            .ODpatAL1 = Helper.RMe(dEPressureDropDryW, 0)
            .ODpatZL2 = Helper.RMe(dSPressureDropDryS, 0)
            .ODpatAL2 = Helper.RMe(dEPressureDropDryS, 0)
            'Speed
            .OVeloZL1 = Helper.RMe(dSAirSpeed90W, 2)
            .OVeloAL1 = Helper.RMe(dEAirSpeed90W, 2)
            .OVeloZL2 = Helper.RMe(dSAirSpeed90S, 2)
            .OVeloAL2 = Helper.RMe(dEAirSpeed90S, 2)
            'Efficiency
            .OEtatZL1 = Helper.RMe(dSDegreeExchangeW, 2)
            .OEtatAL1 = Helper.RMe(dEDegreeExchangeW, 2)
            .OEtatZL2 = Helper.RMe(dSDegreeExchangeS, 2)
            .OEtatAL2 = Helper.RMe(dEDegreeExchangeS, 2)
            ' The moisture percentages pick different fields per slot. Winter ZL takes
            ' dSExchangeMoistW and winter AL the temperature-based dEExchangeMoistDegreeW. Summer
            ' ZL takes dSExchangeMoistDegreeS and summer AL takes dEExchangeMoistS. All are 0 when
            ' no wet path ran.
            .OEtafZL1 = Helper.RMe(dSExchangeMoistW, 2)
            .OEtafAL1 = Helper.RMe(dEExchangeMoistDegreeW, 2)
            .OEtafZL2 = Helper.RMe(dSExchangeMoistDegreeS, 2)
            .OEtafAL2 = Helper.RMe(dEExchangeMoistS, 2)
            'Wenn .OEtafZL1 = 0 
            If .OEtafZL1 = 0 Then .OEtafZL1 = .OEtatZL1
            ' A zero moisture percentage, as a dry path leaves it, falls back to the series
            ' percentage of the same slot. The test reads the value after Helper.RMe.
            If .OEtafZL2 = 0 Then .OEtafZL2 = .OEtatZL2
            If .OEtafAL1 = 0 Then .OEtafAL1 = .OEtatAL1
            If .OEtafAL2 = 0 Then .OEtafAL2 = .OEtatAL2

            ' Sensible power is the magnitude of the dry-path duty divided by 1000.
            .OPSenZL1 = Helper.RMe(Math.Abs(dSHeatCapacityDryW / 1000), 2)
            .OPSenAL1 = Helper.RMe(Math.Abs(dEHeatCapacityDryW / 1000), 2)
            .OPSenZL2 = Helper.RMe(Math.Abs(dSHeatCapacityDryS / 1000), 2)
            .OPSenAL2 = Helper.RMe(Math.Abs(dEHeatCapacityDryS / 1000), 2)

            ' Latent power is written only when condensation is flagged: the magnitude of the gap
            ' between the wet-path heat and the dry-path duty. The dE side is gated by
            ' bSCondDewPointW, which winter sets equal to the dE flag; the non-condensing flags do
            ' not enable this block.
            If bSCondDewPointW Then
                .OPLatZL1 = Helper.RMe(Math.Abs((dSMoistHeatCapW - dSHeatCapacityDryW) / 1000), 2)
                .OPLatAL1 = Helper.RMe(Math.Abs((dEMoistHeatCapW - dEHeatCapacityDryW) / 1000), 2)
            Else
                .OPLatZL1 = 0
                .OPLatAL1 = 0
            End If

            If bSCondDewPointS Then
                .OPLatZL2 = Helper.RMe(Math.Abs((dSMoistHeatCapS - dSHeatCapacityDryS) / 1000), 2)
                .OPLatAL2 = Helper.RMe(Math.Abs((dEMoistHeatCapS - dEHeatCapacityDryS) / 1000), 2)
            Else
                .OPLatZL2 = 0
                .OPLatAL2 = 0
            End If

            ' Totals add the sensible and latent outputs as stored.
            .OPTotZL1 = .OPSenZL1 + .OPLatZL1
            .OPTotAL1 = .OPSenAL1 + .OPLatAL1
            .OPTotZL2 = .OPSenZL2 + .OPLatZL2
            .OPTotAL2 = .OPSenAL2 + .OPLatAL2

            ' Each season's condensate output comes from the stream that can condense: dE in
            ' winter, dS in summer.
            .OWaterM1 = Helper.RMe(dECondensationW, 2)
            .OWaterM2 = Helper.RMe(dSCondensationS, 2)

            'Layout data

            If .IActive1 Then
                ' Inlet values are copied back from the dataset's own inputs. Outlet values come
                ' from the winter fields, with moisture multiplied by 1000 from kg/kg.
                .OAirflowAL1 = .IAirflowAL1
                .OAirflowZL1 = .IAirflowZL1
                .OAirmassAL1 = Helper.RMe(dEMassesstromtotW, 0)
                .OAirmassZL1 = Helper.RMe(dSMassesstromtotW, 0)
                .OAirRfaZL1 = Helper.RMe(dSRHumidityW, 0)
                .OAirRfaAL1 = Helper.RMe(dERHumidityW, 0)
                .OAirTlaZL1 = Helper.RMe(dSExitTempCW, 2)
                .OAirTlaAL1 = Helper.RMe(dEExitTempCW, 2)
                .OAirTleZL1 = .IAirTleZL1
                .OAirTleAL1 = .IAirTleAL1
                .OAirRfeZL1 = .IAirRfeZL1
                .OAirRfeAL1 = .IAirRfeAL1
                .OBaseSpwZL1 = Helper.RMe(dSAirDensityW, 3)
                .OBaseSpwAL1 = Helper.RMe(dEAirDensityW, 3)
                .OAirTfrz1 = 0
                .OAirXgaAL1 = Helper.RMe(dEOutletMoistureW * 1000, 3)
                .OAirXgaZL1 = Helper.RMe(dSOutletMoistureW * 1000, 3)
                .OAirXgeAL1 = Helper.RMe(dEWaterVCW * 1000, 3)
                .OAirXgeZL1 = Helper.RMe(dSWaterVCW * 1000, 3)
                .OAirEneAL1 = Helper.RMe(dEEnthalpyW, 2)
                .OAirEneZL1 = Helper.RMe(dSEnthalpyW, 2)
                .OAirEnaAL1 = Helper.RMe(dEDryEnthalpyW, 2)
                .OAirEnaZL1 = Helper.RMe(dSDryEnthalpyW, 2)

                ' Water removed is inlet minus outlet moisture of the dE stream, taken from the
                ' stored outputs; summer uses the dS stream instead.
                .OWater1 = .OAirXgeAL1 - .OAirXgaAL1
                ' Both inputs raised from 0 in CalcWinter mark dry-air input: the humidity outputs
                ' are cleared and the inlet enthalpy outputs take the exit-state enthalpy. An
                ' input of exactly 0.001 is treated the same way.
                If dSRAirHumW = 0.001 And dERAirHumW = 0.001 Then
                    .OWaterM1 = 0
                    .OAirXgaAL1 = 0
                    .OAirXgaZL1 = 0
                    .OAirXgeAL1 = 0
                    .OAirXgeZL1 = 0
                    .OAirRfaZL1 = 0
                    .OAirRfaAL1 = 0
                    .OAirRfeZL1 = 0
                    .OAirRfeAL1 = 0
                    .OAirEneAL1 = Helper.RMe(dEDryEnthalpyW, 2)
                    .OAirEneZL1 = Helper.RMe(dSDryEnthalpyW, 2)

                End If
            End If

            ' The summer block mirrors the winter one, with its own test on the summer humidity
            ' fields.
            If .IActive2 Then
                .OAirflowAL2 = .IAirflowAL2
                .OAirflowZL2 = .IAirflowZL2
                .OAirmassAL2 = Helper.RMe(dEMassesstromtotS, 0)
                .OAirmassZL2 = Helper.RMe(dSMassesstromtotS, 0)
                .OAirRfaZL2 = Helper.RMe(dSRHumidityS, 0)
                .OAirRfaAL2 = Helper.RMe(dERHumidityS, 0)
                .OAirTlaZL2 = Helper.RMe(dSExitTempCS, 2)
                .OAirTlaAL2 = Helper.RMe(dEExitTempCS, 2)
                .OAirTleZL2 = .IAirTleZL2
                .OAirTleAL2 = .IAirTleAL2
                .OAirRfeZL2 = .IAirRfeZL2
                .OAirRfeAL2 = .IAirRfeAL2
                .OAirTfrz2 = 0
                .OBaseSpwZL2 = Helper.RMe(dSAirDensityS, 3)
                .OBaseSpwAL2 = Helper.RMe(dEAirDensityS, 3)
                .OAirXgaAL2 = Helper.RMe(dEOutletMoistureS * 1000, 3)
                .OAirXgaZL2 = Helper.RMe(dSOutletMoistureS * 1000, 3)
                .OAirXgeAL2 = Helper.RMe(dEWaterVCS * 1000, 3)
                .OAirXgeZL2 = Helper.RMe(dSWaterVCS * 1000, 3)
                .OAirEnaAL2 = Helper.RMe(dEDryEnthalpyS, 2)
                .OAirEnaZL2 = Helper.RMe(dSDryEnthalpyS, 2)
                .OAirEneAL2 = Helper.RMe(dEEnthalpyS, 2)
                .OAirEneZL2 = Helper.RMe(dSEnthalpyS, 2)
                .OWater2 = .OAirXgeZL2 - .OAirXgaZL2

                If dSRAirHumS = 0.001 And dERAirHumS = 0.001 Then
                    .OWaterM2 = 0
                    .OAirXgaAL2 = 0
                    .OAirXgaZL2 = 0
                    .OAirXgeAL2 = 0
                    .OAirXgeZL2 = 0
                    .OAirRfaZL2 = 0
                    .OAirRfaAL2 = 0
                    .OAirRfeZL2 = 0
                    .OAirRfeAL2 = 0
                    .OAirEneAL2 = Helper.RMe(dEDryEnthalpyS, 2)
                    .OAirEneZL2 = Helper.RMe(dSDryEnthalpyS, 2)

                End If
            End If

            ' Bypass and frame outputs start at 0. Below, only the ZL bypass values are
            ' recalculated, and only when OBypPos is nonzero.
            .OBypDpaZL1 = 0
            .OBypDpaAL1 = 0
            .OBypDpaZL2 = 0
            .OBypDpaAL2 = 0
            .OBypVelZL1 = 0
            .OBypVelAL1 = 0
            .OBypVelZL2 = 0
            .OBypVelAL2 = 0
            .OBypWidth = dBypLenP
            .OCasLen = 0 'frame lenght

            'Tube data
            .OSerie = oPTBase.Family
            .OPTLThkMM = oPTBase.FoilSize
            ' OPTLen gets dWidthP, which Work passes as the width after the bypass.
            .OPTLen = dWidthP
            .OPTLamMM = oPTBase.PlateDistCor
            .OPTLam = oPTBase.PlateDistNom
            .OPTSize = oPTBase.Type
            .OPTDiag = oPTBase.DimF
            .OPTDimA = oPTBase.DimA
            .OPTDimB = oPTBase.DimB
            .OPTDimC = oPTBase.DimC
            .OPTDimD = oPTBase.DimM
            .OPTDimE = oPTBase.DimE

            .OBypTorq = 0
            .OReciTorq = 0

            'Bypass
            If .OBypPos Then
                ' Bypass cross-section is the bypass length times DimF divided by 1e6. OBypPos is
                ' tested as a Boolean above, so any nonzero value enters this block.
                Dim dBypAreaQ As Double = dBypLenP * oPTBase.DimF * 0.000001

                ' IActive1 is compared with 1 here, while the layout block above tests it as a
                ' Boolean.
                If .IActive1 = 1 Then
                    ' Velocity is the winter dS flow per second over the bypass area. The drop is
                    ' BYPPAK1 + BYPPAK2·v + BYPPAK3·v², using the stored velocity and evaluated
                    ' late-bound on the dictionary's Object values.
                    .OBypVelZL1 = Helper.RMe((dSAirFlowW / 3600) / dBypAreaQ, 2)
                    .OBypDpaZL1 = Helper.RMe((oPar.Item("BYPPAK1") + (oPar.Item("BYPPAK2") * .OBypVelZL1) + (oPar.Item("BYPPAK3") * (.OBypVelZL1) ^ 2)), 0)
                End If
                If .IActive2 = 1 Then
                    .OBypVelZL2 = Helper.RMe((dSAirFlowS / 3600) / dBypAreaQ, 2)
                    .OBypDpaZL2 = Helper.RMe((oPar.Item("BYPPAK1") + (oPar.Item("BYPPAK2") * .OBypVelZL2) + (oPar.Item("BYPPAK3") * (.OBypVelZL2) ^ 2)), 0)
                End If

            End If

            ' Weight interpolates per packet between KgAt100 and KgAt200 on the width per packet,
            ' then multiplies by the packet count. Width 800 in 3 packets with 10 and 18 gives (10
            ' + 8 × 1.667) × 3 = 70. The halves in the OBypPos = 2 branch cancel, so both branches
            ' give the same value algebraically. Math.Round rounds halves to even.
            If .OBypPos = 2 Then
                'Wweight of housing
                'Weight according to catalog check
                Dim dWeight1 As Double = (oPTBase.KgAt100 + ((oPTBase.KgAt200 - oPTBase.KgAt100) * ((((dWidthP / 2) / (dT12P / 2)) - 100) / 100))) * (dT12P / 2) * 2
                .OWeight = Math.Round(dWeight1)
            Else
                Dim dWeight2 As Double = (oPTBase.KgAt100 + ((oPTBase.KgAt200 - oPTBase.KgAt100) * (((dWidthP / dT12P) - 100) / 100))) * dT12P
                .OWeight = Math.Round(dWeight2)
            End If

        End With

    End Sub
    ''' <summary>
    ''' Season selector for Work; Both runs winter first and then summer.
    ''' </summary>
    Friend Enum CalcMode
        Both = 0
        Winter = 1
        Summer = 2
    End Enum

#End Region

#Region "Func"
    ''' <summary>
    ''' Saturation pressure for a Celsius temperature and a pressure, in the same form as the
    ''' in-line expressions, but taking the Kb set for 0 °C and above. Math.Log(Tk, 10) divided by
    ''' Math.Log(10, 10), which is 1, is the base-10 logarithm. Both exponents are evaluated before
    ''' the branch picks one. It is declared without As, so it returns Object and callers convert
    ''' the result late-bound.
    ''' </summary>
    Private Shared Function Metningstrykk(Temperatur As Double, Lufttrykk As Double)
        Const Kb1 As Double = 20.82648355
        Const Kb2 As Double = 2948.997118
        Const Kb3 As Double = 5.02808
        Const Kb4 As Double = 29811.33781
        Const Kb5 As Double = 32.923061
        Const Kb6 As Double = 25.21934913
        Const Kb7 As Double = 1302.8503
        Const Ks1 As Double = 0.935424358
        Const Ks2 As Double = 2484.919038
        Const Ks3 As Double = 3.56654
        Const Ks4 As Double = 311.5359305
        Dim t, Tk, Kb, Ks As Double
        t = Temperatur
        Tk = t + 273.15
        Kb = Kb1 - (Kb2 / (Tk)) - (Kb3 * Math.Log(Tk, 10) / Math.Log(10, 10)) - (Kb4 * 10.0# ^ (-(Tk / Kb5))) + (Kb6 * 10.0# ^ (-(Kb7 / Tk)))
        Ks = -Ks1 - (Ks2 / (Tk)) + (Ks3 * Math.Log(Tk, 10) / Math.Log(10, 10)) - (Tk / Ks4)
        If (t >= 0) Then
            Metningstrykk = Lufttrykk * (10 ^ Kb)
        Else
            Metningstrykk = Lufttrykk * (10 ^ Ks)
        End If
    End Function
    ''' <summary>
    ''' Relative humidity in percent from a humidity ratio: x·p / (0.62198 + x) over the saturation
    ''' pressure at that temperature. Under On Error Resume Next a failing step is skipped, so the
    ''' function returns Nothing instead of raising.
    ''' </summary>
    Private Shared Function RelativFukt(Temperatur As Double, absvann As Double, Lufttrykk As Double)
        On Error Resume Next
        RelativFukt = (100 * (absvann * Lufttrykk) / (0.62198 + absvann)) / Metningstrykk(Temperatur, Lufttrykk)
    End Function
    ''' <summary>
    ''' Humidity ratio from temperature and relative humidity. With a RelativFukt of 100 it gives
    ''' the saturation ratio, which Entalpi and Avkasttemperatur use as the saturation limit.
    ''' PartialTrykkVann is a Double, so the Object from Metningstrykk converts on assignment.
    ''' </summary>
    Private Shared Function Vanninnhold(Temperatur As Double, RelativFukt As Double, Lufttrykk As Double)
        On Error Resume Next
        Dim PartialTrykkVann As Double = (RelativFukt / 100) * Metningstrykk(Temperatur, Lufttrykk)
        Vanninnhold = 0.62198 * PartialTrykkVann / (Lufttrykk - PartialTrykkVann)
    End Function
    ''' <summary>
    ''' Enthalpy by the same rules as the season subs' outlet blocks. Unsaturated air, or air at 100
    ''' °C and above, counts vapour only. Otherwise the moisture above saturation counts as liquid
    ''' at 0 °C and above and as ice below.
    ''' </summary>
    Private Shared Function Entalpi(t As Double, absvann As Double, Lufttrykk As Double)
        On Error Resume Next
        Dim wTx = absvann
        Dim wx As Double = Vanninnhold(t, 100, Lufttrykk)
        If (t >= 100 Or wTx < wx) Then
            Entalpi = 1.006 * t + wTx * (2501 + 1.8 * t)
        Else
            If (t >= 0) Then
                Entalpi = 1.006 * t + wx * (2501 + 1.8 * t) + (wTx - wx) * 4.19 * t
            Else
                Entalpi = 1.006 * t + wx * (2501 + 1.8 * t) + (wTx - wx) * (2.05 * t - 334)
            End If
        End If
    End Function
    ''' <summary>
    ''' Finds the temperature at which air leaving state (t3, x3) and heading toward temperature t1
    ''' reaches enthalpy i4. While the air is unsaturated it steps along the line from (t3, x3) to
    ''' (t1, saturation at t1) in 1% increments of h. Once saturated, it follows the saturation
    ''' curve down in 0.05 °C steps. It returns the first temperature whose enthalpy is at or below
    ''' i4, or t3 if the inlet enthalpy already is.
    ''' </summary>
    Private Shared Function Avkasttemperatur(t1 As Double, t3 As Double, x3 As Double, i4 As Double, Lufttrykk As Double) As Double
        On Error Resume Next
        Dim mSkip As Boolean
        ' An inlet below 100 °C that is already above saturation starts directly on the
        ' saturation-curve walk.
        If (t3 < 100 And x3 > Vanninnhold(t3, 100, Lufttrykk)) Then
            mSkip = True
        Else
            mSkip = False
        End If
        Dim h = 0.0#
        Dim tx = t1
        Dim wx As Double = Vanninnhold(tx, 100, Lufttrykk)
        Dim tTx = t3
        Dim wTx = x3
        Dim iTx As Double = Entalpi(tTx, wTx, Lufttrykk)
        ' The first pass uses h = 0 and so repeats the inlet state, because h grows only after the
        ' point is computed. The line reaches t1 on pass 101 and continues past it if the target
        ' is still not met. With t3 20 and t1 −10, each pass moves 0.3 °C.
        Do While iTx > i4
            If Not mSkip Then
                tTx = t3 - h * (t3 - tx)
                wTx = x3 - h * (x3 - wx)
                h += 0.01
                ' Once a step crosses saturation the search switches for good to the saturation
                ' walk, and from then on the moisture is pinned to saturation at each new
                ' temperature.
                If (tTx < 100 And wTx > Vanninnhold(tTx, 100, Lufttrykk)) Then
                    mSkip = True
                End If
            Else
                ' From the crossing point on, the result lands on a 0.05 °C grid below that point.
                tTx = tTx - 0.05
                wTx = Vanninnhold(tTx, 100, Lufttrykk)
            End If
            iTx = Entalpi(tTx, wTx, Lufttrykk)
        Loop
        Avkasttemperatur = tTx
    End Function
#End Region
End Class
