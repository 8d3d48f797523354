''' <summary>
''' The service the program drives. ServiceStart reads PTBaseData.csv and Parameters.csv from the
''' data folder, Calculate runs a new CounterFlowWorker for the named size or, without a size, for
''' every size of the series (a proposal), and GetResult hands each result back as "O_Name=value;".
''' Numbers go in and out with '.' as decimal sign whatever the culture.
''' </summary>
Public Class HolEngine

    ''' <summary>
    ''' Reflected once and shared by GetFields, ReadInput and GetResult; the leading "I" or "O" of a
    ''' property name decides whether it is an input or an output, and both field lists follow the
    ''' order GetProperties returns.
    ''' </summary>
    Shared ReadOnly aFields As Reflection.PropertyInfo() = GetType(IDataset).GetProperties()

    ''' <summary>
    ''' Stays Nothing until ServiceStart succeeds and again after ServiceEnd, which Calculate
    ''' reports as code 10.
    ''' </summary>
    Dim oBase As List(Of PTBaseData)
    Dim oPar As Dictionary(Of String, Object)
    ''' <summary>
    ''' Holds the results of the last Calculate only; GetResult numbers them from 1.
    ''' </summary>
    Dim oResults As New List(Of IDataset)
    Dim sKey As String
    Dim sSystemMessage As String = ""

    Public Function ServiceStart(sDataPath As String, sSecurityKey As String) As Integer
        sKey = sSecurityKey
        sSystemMessage = ""
        Try
            Dim sBaseFile As String = IO.Path.Combine(sDataPath, "PTBaseData.csv")
            Dim sParFile As String = IO.Path.Combine(sDataPath, "Parameters.csv")
            ' Both files are checked before either is read, and oBase and oPar are assigned only
            ' at the end, so any failure leaves earlier data as it was.
            If Not IO.File.Exists(sBaseFile) Then Return 1
            If Not IO.File.Exists(sParFile) Then Return 4
            Dim aLines As String() = IO.File.ReadAllLines(sBaseFile)
            ' The header names a PTBaseData property for each column, so columns may come in any
            ' order; a name with no such property leaves oProp Nothing, the call throws, and the
            ' result is 9999.
            Dim aHead As String() = aLines(0).Split(";"c)
            Dim oRows As New List(Of PTBaseData)
            For Each sLine In aLines.Skip(1).Where(Function(s) s.Trim() <> "")
                Dim aCells As String() = sLine.Split(";"c)
                Dim oRow As New PTBaseData
                For i = 0 To aHead.Length - 1
                    Dim oProp = GetType(PTBaseData).GetProperty(aHead(i).Trim())
                    ' Conversion uses the invariant culture, so "0.6" becomes 0.6 for FactorDP and
                    ' "600" becomes 600 for DimC on any machine.
                    oProp.SetValue(oRow, Convert.ChangeType(aCells(i).Trim(), oProp.PropertyType, CultureInfo.InvariantCulture), Nothing)
                Next
                oRows.Add(oRow)
            Next
            Dim oValues As New Dictionary(Of String, Object)
            ' The first line is a header; column 0 is the name and column 1 the value, and a name
            ' given twice keeps its later value.
            For Each sLine In IO.File.ReadAllLines(sParFile).Skip(1).Where(Function(s) s.Trim() <> "")
                Dim aCells As String() = sLine.Split(";"c)
                oValues(aCells(0).Trim()) = Double.Parse(aCells(1), CultureInfo.InvariantCulture)
            Next
            If Not {"MAXP", "BYPPAK1", "BYPPAK2", "BYPPAK3"}.All(Function(s) oValues.ContainsKey(s)) Then Return 4
            oBase = oRows
            oPar = oValues
            Return 0
        Catch ex As Exception
            sSystemMessage = ex.Message
            Return 9999
        End Try
    End Function

    Public Function GetFields(ByRef sFields As String) As Integer
        ' IAirflowZL1, for example, becomes I_AirflowZL1; names are joined with ";" and there is
        ' no trailing separator.
        sFields = String.Join(";", aFields.Select(Function(p) FieldName(p)))
        Return 0
    End Function

    ''' <summary>
    ''' Parses "I_Name=value;…" and computes one result per matching size. Omitted inputs keep the
    ''' defaults ReadInput sets. Season: winter only with I_Active1=1 alone, summer only with
    ''' I_Active2=1 alone, both otherwise.
    ''' </summary>
    Public Function Calculate(sData As String) As Integer
        ' Cleared first, so every failing return leaves NumberOfResults at 0.
        oResults.Clear()
        sSystemMessage = ""
        If oBase Is Nothing Then Return 10
        Try
            Dim oIn As IDataset = Nothing
            Dim iRes As Integer = ReadInput(sData, oIn)
            If iRes <> 0 Then Return iRes
            Dim oRows As List(Of PTBaseData) = oBase.FindAll(Function(r) r.Family = oIn.ISerie)
            If oRows.Count = 0 Then Return 13
            If oIn.ISize <> "" Then oRows = oRows.FindAll(Function(r) r.Size = oIn.ISize)
            If oRows.Count = 0 Then Return 14
            For Each oRow In oRows
                Dim oOut As IDataset = Nothing
                ' Each size gets a freshly parsed dataset, so outputs from one worker never carry
                ' into the next; the return code is ignored because the same string has already
                ' parsed cleanly.
                ReadInput(sData, oOut)
                With oOut
                    .OBypPos = .IBypPos
                    Dim iMode As CounterFlowWorker.CalcMode = CounterFlowWorker.CalcMode.Both
                    ' 1/0 gives Winter, 0/1 gives Summer, and equal flags give Both; 2/0 is
                    ' unequal but IActive1 is not 1, so it gives Summer.
                    If .IActive1 <> .IActive2 Then iMode = If(.IActive1 = 1, CounterFlowWorker.CalcMode.Winter, CounterFlowWorker.CalcMode.Summer)
                    Dim oWorker As New CounterFlowWorker
                    oWorker.Work(oRow, oPar, .IWidth, .IAirflowZL1, .IAirTleZL1, .IAirRfeZL1, .IAirflowAL1, .IAirTleAL1, .IAirRfeAL1,
                                 .IAirflowZL2, .IAirTleZL2, .IAirRfeZL2, .IAirflowAL2, .IAirTleAL2, .IAirRfeAL2, iMode, .IPressure, .INoInSeries, .IBypWidth, oOut)
                    .OCode = oRow.Family & "-" & oRow.Size
                    ' Reads the OPTLen that Work has just written: 350 + 900 × 1000 / 1000 = 1250
                    ' for one unit, rounded to 2 decimals.
                    .OPrice = Helper.RMe((oRow.PriceBase + oRow.PricePerM * .OPTLen / 1000) * .INoInSeries, 2)
                End With
                oResults.Add(oOut)
            Next
            Return 0
        Catch ex As Exception
            ' Without this, a failure on a later size would leave the earlier sizes listed;
            ' results are all or nothing.
            oResults.Clear()
            sSystemMessage = ex.Message
            Return 9999
        End Try
    End Function

    Public Function NumberOfResults() As Integer
        Return oResults.Count
    End Function

    Public Function GetResult(iResult As Integer, ByRef sResult As String) As Integer
        ' Numbering is 1-based; 0, negative numbers and numbers past the count return 15 and leave
        ' sResult untouched.
        If iResult < 1 Or iResult > oResults.Count Then Return 15
        Dim oOut As IDataset = oResults(iResult - 1)
        ' Writes output fields only, each as name=value followed by ";", formatted invariantly; a
        ' string that is still Nothing shows as an empty value.
        sResult = String.Concat(aFields.Where(Function(p) p.Name.StartsWith("O")).Select(Function(p) FieldName(p) & "=" & Convert.ToString(p.GetValue(oOut, Nothing), CultureInfo.InvariantCulture) & ";"))
        Return 0
    End Function

    Public Sub ServiceEnd()
        oBase = Nothing
        oPar = Nothing
        oResults.Clear()
    End Sub

    Public ReadOnly Property SystemMessage As String
        Get
            Return sSystemMessage
        End Get
    End Property

    Public Shared Function MessageText(iCode As Integer) As String
        Select Case iCode
            Case 0 : Return "OK"
            Case 1 : Return "Base data file PTBaseData.csv not found in the data folder"
            Case 4 : Return "Parameters.csv or one of its values MAXP, BYPPAK1, BYPPAK2, BYPPAK3 not found in the data folder"
            Case 10 : Return "Engine not started: call ServiceStart first"
            Case 11 : Return "Unknown input field"
            Case 12 : Return "Input value is no number"
            Case 13 : Return "Unknown series"
            Case 14 : Return "Unknown size for this series"
            Case 15 : Return "No result with this number"
            Case 9999 : Return "Unexpected error"
            Case Else : Return "Unknown code " & iCode
        End Select
    End Function

    Private Shared Function FieldName(oProp As Reflection.PropertyInfo) As String
        Return oProp.Name.Substring(0, 1) & "_" & oProp.Name.Substring(1)
    End Function

    ''' <summary>
    ''' A new dataset with the defaults (pressure 101325 Pa, one unit in series, base mode 2 with
    ''' density 1.2, empty series and size, all else 0) and then the fields of sData; 11 for a
    ''' name that is no input field, 12 for a value that is no number.
    ''' </summary>
    Private Shared Function ReadInput(sData As String, ByRef oIn As IDataset) As Integer
        ' Defaults go in first so that omitted fields keep them; ISerie and ISize start as "" and
        ' not Nothing.
        oIn = New Dataset With {.ISerie = "", .ISize = "", .IPressure = 101325, .INoInSeries = 1, .IBaseMode = 2, .IBaseDens = 1.2}
        For Each sPiece In sData.Split(";"c).Where(Function(s) s.Trim() <> "")
            Dim aPair As String() = sPiece.Split("="c)
            Dim sName As String = aPair(0).Trim()
            ' A piece without "=" gets an empty value, which a numeric field rejects with 12; text
            ' after a second "=" is dropped.
            Dim sValue As String = If(aPair.Length > 1, aPair(1).Trim(), "")
            ' Only input properties can match, and case is ignored, so "i_width" finds IWidth
            ' while "O_Code" returns 11.
            Dim oProp = aFields.FirstOrDefault(Function(p) p.Name.StartsWith("I") AndAlso String.Equals(FieldName(p), sName, StringComparison.OrdinalIgnoreCase))
            If oProp Is Nothing Then Return 11
            Dim dValue As Double
            If oProp.PropertyType Is GetType(String) Then
                oProp.SetValue(oIn, sValue, Nothing)
            ElseIf Double.TryParse(sValue, NumberStyles.Float, CultureInfo.InvariantCulture, dValue) Then
                ' Integer fields go through Convert.ChangeType, which rounds halves to even (2.5
                ' gives 2) and throws past the Int32 range; the caller's Catch turns that into
                ' 9999.
                oProp.SetValue(oIn, Convert.ChangeType(dValue, oProp.PropertyType), Nothing)
            Else
                Return 12
            End If
        Next
        Return 0
    End Function

End Class
