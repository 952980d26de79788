' Builds a simulated charge curve for a battery charger from a fixed table of normalized points
' and the parameters given to the constructor. The constructor fills the table and then
' LoadDataPoints turns each point into one record in alDataPoints. Each record holds pack voltage,
' cell voltage, and calculated and graphed input and battery currents. Points before the 0 entry
' model a rising pack voltage; points after it hold the pack at FloatVoltage while the cell
' voltage climbs and the battery current falls. ReturnDataArray and FindTerminationCurrent only
' read the finished records, so the indexes they give line up row for row.
Option Strict On
Option Explicit On
Public Class clsBatteryChargerCalculations
    ''' <summary>
    ''' One boxed _BatteryCharger per entry of _listDataPoints, in table order; LoadDataPoints fills
    ''' it once and the public methods only read it.
    ''' </summary>
    Private alDataPoints As New ArrayList
    ''' <summary>
    ''' Before the 0 entry each value is a fraction of FloatVoltage; after it each value is how far
    ''' the cell voltage has moved from its start toward FloatVoltage.
    ''' </summary>
    Private _listDataPoints As New List(Of Double)

    ''' <summary>
    ''' One row of the curve; the Calc fields are raw formula results, the Graph fields are those
    ''' results after the cutoff, termination and limit rules.
    ''' </summary>
    Private Structure _BatteryCharger
        Dim DataPoint As Double
        Dim VPack As Double
        Dim VCell As Double
        Dim IInCalc As Double
        Dim IINGraph As Double
        Dim IBattCalc As Double
        Dim IBattGraph As Double
    End Structure

    ''' <summary>
    ''' The structure is a value type passed ByVal, so later changes to the caller's copy don't
    ''' change this curve.
    ''' </summary>
    Private _BatteryChargerParams As clsChargerGlobals.BatteryChargerParams

    'Const defined by tech spec
    Private Const _dblNValue As Double = 0.9
    ''' <summary>
    ''' Pack voltages below this force every current field to _IStartValue; _dblNValue is the factor
    ''' in Vin × Iin × N = VPack × IBatt, which each current conversion below follows.
    ''' </summary>
    Private Const _VPackCutoff As Double = 2.1
    Private Const _IStartValue As Double = 25

    ''' <summary>
    ''' The table must be filled before LoadDataPoints walks it, otherwise alDataPoints stays empty.
    ''' </summary>
    Public Sub New(ByVal myBCParams As clsChargerGlobals.BatteryChargerParams)
        _BatteryChargerParams = myBCParams
        DataPoints()
        LoadDataPoints()
    End Sub

    ''' <summary>
    ''' Example: if the first zero IINGraph is at row 40 the result is 39. If no row is zero,
    ''' intIndex stays 0 and the result is -1, the same as when row 0 itself is zero.
    ''' </summary>
    Public Function FindTerminationCurrent() As Integer
        'fnc returns index for VPack just before IINGraph hits 0 value
        'this fnc expects that GetDataPoints has already been processed


        'enumerate _
        'when element of subS0 enumeration = 0,_
        'grab index of previous index of enumType.VPack

        Dim intIndex As Integer

        ' ToArray with the element type unboxes each record into a new typed array, so edits to
        ' this array don't reach alDataPoints.
        Dim arrBatteryCharger() As _BatteryCharger = _
            DirectCast(alDataPoints.ToArray(GetType(_BatteryCharger)), _
            _BatteryCharger())

        For i As Integer = 0 To arrBatteryCharger.Length - 1
            ' An exact comparison is enough because the termination branch in LoadDataPoints
            ' assigns the literal 0.
            If arrBatteryCharger(i).IINGraph = 0 Then
                intIndex = i
                Exit For
            End If
        Next

        Return (intIndex - 1)

    End Function

    ''' <summary>
    ''' Matching is case-insensitive through ToString.ToUpper, so any object whose text is one of
    ''' the six field names works. An unknown name gives an array of zeros. A Nothing argument
    ''' throws inside the Try, the exception is swallowed, and zeros are returned. The array length
    ''' is the row count either way.
    ''' </summary>
    Public Function ReturnDataArray(ByVal strParameter As Object) As Double()
        'fnc returns a single data array corresponding to strParameter
        Dim arrBatteryCharger() As _BatteryCharger = _
            DirectCast(alDataPoints.ToArray(GetType(_BatteryCharger)), _
            _BatteryCharger())

        Dim dblArray(arrBatteryCharger.Length - 1) As Double

        Try
            If strParameter.ToString.ToUpper = "VPACK" Then
                'load VPack data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).VPack
                Next

            ElseIf strParameter.ToString.ToUpper = "VCELL" Then
                'load VCell data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).VCell
                Next

            ElseIf strParameter.ToString.ToUpper = "IINCALC" Then
                'load IIn data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).IInCalc
                Next

            ElseIf strParameter.ToString.ToUpper = "IINGRAPH" Then
                'load IIn data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).IINGraph
                Next

            ElseIf strParameter.ToString.ToUpper = "IBATTCALC" Then
                'load IBatt data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).IBattCalc
                Next

            ElseIf strParameter.ToString.ToUpper = "IBATTGRAPH" Then
                'load IBatt data
                For j As Integer = 0 To arrBatteryCharger.Length - 1
                    dblArray(j) = arrBatteryCharger(j).IBattGraph
                Next


            End If
        Catch ex As Exception

        End Try

        Return dblArray
    End Function

    ''' <summary>
    ''' Walks the table once, carrying state across iterations: whether VPack has reached
    ''' FloatVoltage, whether the 0 marker has passed, and the last phase-one cell voltage. An
    ''' exception ends the walk silently, keeping only the rows already added.
    ''' </summary>
    Private Sub LoadDataPoints()
        Try
            ' Declared outside the loop and reused; every field is reassigned on each pass, and
            ' Add boxes a copy, so stored rows don't share data.
            Dim dataPoint As _BatteryCharger
            Dim blnPackVoltageFound As Boolean = False  'Set to true when first index VPack index
            'value is found.  Used in internal resistence calculation
            Dim blnDataPointZeroFound As Boolean = False
            Dim dblStartVCell As Double
            Dim dblVCell As Double

            For Each myDataPoint As Double In _listDataPoints
                dataPoint.DataPoint = myDataPoint
                ' At the 0 marker phase two starts from the last phase-one VCell. From then on
                ' VCell = start + point × (FloatVoltage − start), so IBattCalc = (FloatVoltage −
                ' VCell) × 1000 / ESR falls as the points rise toward 1.
                If dataPoint.DataPoint = 0 Then
                    blnDataPointZeroFound = True
                    dblStartVCell = dblVCell
                End If

                If Not blnPackVoltageFound Then
                    dataPoint.VPack = myDataPoint * _BatteryChargerParams.FloatVoltage
                    ' This is exact only for the table entry 1, since 1 × FloatVoltage equals
                    ' FloatVoltage; every later row, phase two included, then has VPack fixed at
                    ' FloatVoltage.
                    If dataPoint.VPack = _BatteryChargerParams.FloatVoltage Then
                        blnPackVoltageFound = True
                    End If
                Else
                    dataPoint.VPack = _BatteryChargerParams.FloatVoltage  'VBATT calculations
                End If

                'IIN calculations
                If dataPoint.VPack < _VPackCutoff Then
                    dataPoint.IInCalc = _IStartValue
                ElseIf dataPoint.VPack < _BatteryChargerParams.Pre2FastThreshold Then
                    ' Below Pre2FastThreshold the precharge current sets the input current through
                    ' the same VPack / (N × Vin) scaling used in the next branch.
                    dataPoint.IInCalc = CDbl( _
                            ((_BatteryChargerParams.PreChargeCurrent * dataPoint.VPack) / _
                            (_dblNValue * _BatteryChargerParams.InputVoltage)))
                Else
                    ' Example: FastChargeCurrent 1000, VPack 4.2, InputVoltage 5 gives 1000 × 4.2
                    ' / 4.5 ≈ 933.3.
                    dataPoint.IInCalc = CDbl( _
                            ((_BatteryChargerParams.FastChargeCurrent * dataPoint.VPack) / _
                            (_dblNValue * _BatteryChargerParams.InputVoltage)))
                End If

                'IBATT calculations
                If Not blnDataPointZeroFound Then
                    'Pack voltage before Float Voltage is reached
                    'setpoint found equal to Float Voltage
                    If dataPoint.VPack < _VPackCutoff Then
                        dataPoint.IBattCalc = _IStartValue
                    Else
                        ' Phase one: the battery current is what the input limit can deliver, e.g.
                        ' 0.9 × 5 × 1000 / 4.2 ≈ 1071.4; VPack is at least _VPackCutoff here, so
                        ' it is never zero.
                        dataPoint.IBattCalc = CDbl( _
                            ((_dblNValue * _BatteryChargerParams.InputVoltage * _
                            _BatteryChargerParams.InputCurrent) / dataPoint.VPack))
                    End If
                Else
                    'Once setpoint equals Float Voltage (constant voltage mode)
                    dataPoint.VCell = CDbl(dblStartVCell + myDataPoint * _
                        (_BatteryChargerParams.FloatVoltage - dblStartVCell))
                    ' Example: (4.2 - 4.1) * 1000 / 0.1 = 1000 mA. An ESR of zero gives Infinity
                    ' or NaN as Double, not an exception.
                    dataPoint.IBattCalc = CDbl((dataPoint.VPack - dataPoint.VCell) * 1000 / _
                                               _BatteryChargerParams.ESR)
                End If

                'IIN/IBatt graphically represented
                'calculate IIN first
                If dataPoint.VPack < _VPackCutoff Then
                    dataPoint.IINGraph = _IStartValue
                ElseIf dataPoint.IBattCalc < _BatteryChargerParams.TerminationCurrent Then
                    ' This zero is the value FindTerminationCurrent searches for.
                    dataPoint.IINGraph = 0
                ElseIf dataPoint.IInCalc < dataPoint.IBattCalc Then
                    ' The input formula is the smaller current here, so the graph takes it,
                    ' clamped to InputCurrent.
                    If dataPoint.IInCalc > _BatteryChargerParams.InputCurrent Then
                        dataPoint.IINGraph = _BatteryChargerParams.InputCurrent
                    Else
                        dataPoint.IINGraph = dataPoint.IInCalc
                    End If

                Else
                    'Must equal:  IIN = VBattCalcXIBattCalc/N*Vin
                    dataPoint.IINGraph = CDbl( _
                            (dataPoint.VPack * dataPoint.IBattCalc) / _
                            (_dblNValue * _BatteryChargerParams.InputVoltage))
                End If

                'calculate IBatt second
                If dataPoint.VPack < _VPackCutoff Then
                    ' This block has to come after the IIN block, because its last branch converts
                    ' IINGraph back into a battery current.
                    dataPoint.IBattGraph = _IStartValue
                ElseIf dataPoint.IBattCalc < _BatteryChargerParams.TerminationCurrent Then
                    dataPoint.IBattGraph = 0
                ElseIf dataPoint.IInCalc > dataPoint.IBattCalc Then
                    ' The battery formula is the smaller current here. On a tie both graph values
                    ' come from their final branches, which still gives IBattGraph = IBattCalc.
                    dataPoint.IBattGraph = dataPoint.IBattCalc
                Else
                    'Must equal:  IBatt=(N*Vin*IIN)/Vbatt
                    dataPoint.IBattGraph = CDbl( _
                            (_dblNValue * _BatteryChargerParams.InputVoltage * _
                            dataPoint.IINGraph) / dataPoint.VPack)
                End If

                'VCell calculations
                If Not blnDataPointZeroFound Then
                    ' The cell voltage is the pack voltage less the ESR drop (ESR in ohms, current
                    ' in mA). Example: 4.0 - 0.1 * 1000 / 1000 = 3.9.
                    dataPoint.VCell = dataPoint.VPack _
                     - (_BatteryChargerParams.ESR * dataPoint.IBattGraph / 1000)
                    ' Only the value from the last phase-one row is used, as the start of phase
                    ' two.
                    dblVCell = dataPoint.VCell
                Else
                    'do nothing
                    'VCell is already assigned in the IBATT calculations
                End If

                'load DataPoint to alDataPoints
                alDataPoints.Add(dataPoint)

            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The order matters to LoadDataPoints: 25 rising values ending at exactly 1, the 0 marker,
    ''' then 29 rising values below 1.
    ''' </summary>
    Private Sub DataPoints()

        'Initializes _listDataPoints variable (normalized battery voltage points)
        _listDataPoints.Add(0.357142857)
        _listDataPoints.Add(0.428571429)
        _listDataPoints.Add(0.523809524)
        _listDataPoints.Add(0.571428571)
        _listDataPoints.Add(0.595238095)
        _listDataPoints.Add(0.619047619)
        _listDataPoints.Add(0.642857143)
        _listDataPoints.Add(0.666666667)
        _listDataPoints.Add(0.69047619)
        _listDataPoints.Add(0.714285714)
        _listDataPoints.Add(0.785714286)
        _listDataPoints.Add(0.80952381)
        _listDataPoints.Add(0.821428571)
        _listDataPoints.Add(0.833333333)
        _listDataPoints.Add(0.838095238)
        _listDataPoints.Add(0.842857143)
        _listDataPoints.Add(0.847619048)
        _listDataPoints.Add(0.852380952)
        _listDataPoints.Add(0.857142857)
        _listDataPoints.Add(0.880952381)
        _listDataPoints.Add(0.904761905)
        _listDataPoints.Add(0.928571429)
        _listDataPoints.Add(0.952380952)
        _listDataPoints.Add(0.976190476)
        ' Exactly 1, so VPack reaches FloatVoltage here and stays there for every later row.
        _listDataPoints.Add(1)
        ' Marker entry; its row has VCell equal to the phase-two start value.
        _listDataPoints.Add(0)
        _listDataPoints.Add(0.113079563)
        _listDataPoints.Add(0.213372139)
        _listDataPoints.Add(0.302323674)
        _listDataPoints.Add(0.381216608)
        _listDataPoints.Add(0.451188364)
        _listDataPoints.Add(0.513247744)
        _listDataPoints.Add(0.568289477)
        _listDataPoints.Add(0.617107114)
        _listDataPoints.Add(0.660404474)
        _listDataPoints.Add(0.698805788)
        _listDataPoints.Add(0.732864698)
        _listDataPoints.Add(0.763072241)
        _listDataPoints.Add(0.789863929)
        _listDataPoints.Add(0.813626024)
        _listDataPoints.Add(0.834701112)
        _listDataPoints.Add(0.853393038)
        _listDataPoints.Add(0.869971289)
        _listDataPoints.Add(0.884674879)
        _listDataPoints.Add(0.897715793)
        _listDataPoints.Add(0.909282047)
        _listDataPoints.Add(0.919540393)
        _listDataPoints.Add(0.92863873)
        _listDataPoints.Add(0.936708232)
        _listDataPoints.Add(0.943865237)
        _listDataPoints.Add(0.950212932)
        _listDataPoints.Add(0.955842832)
        _listDataPoints.Add(0.960836105)
        _listDataPoints.Add(0.965264741)
        ' The run stops below 1, so VCell never reaches FloatVoltage and IBattCalc stays above
        ' zero when FloatVoltage is above the start VCell.
        _listDataPoints.Add(0.969192589)

    End Sub

End Class
