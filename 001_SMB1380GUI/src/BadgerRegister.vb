''' <summary>
''' Holds one register's address, value, type and access strings, integer flags and BadgerField
''' list. GridColor picks a colour from the offset FullAddress And 255. When FTrim is 1 it follows
''' the clsPeripheralMapping ranges, so &amp;H60 (Config, &amp;H50-&amp;HCF) is LightGoldenrodYellow
''' and &amp;HD5 is LightBlue. Otherwise fixed ranges apply, with all of &amp;H40-&amp;HDF
''' LightSkyBlue. Offsets &amp;HF0-&amp;HFF are LightPink in FTrim mode; otherwise they are
''' DarkKhaki when IsSummitTrimRegister holds (No_Doc is 1) and LightGoldenrodYellow when it does
''' not. GetField returns the first case-insensitive name match or Nothing.
''' </summary>
Public Class BadgerRegister

    ''' <summary>
    ''' Same Id as READ_ONLY in RegisterAccessType.
    ''' </summary>
    Public Enum RegType
        Read_Only = 0
    End Enum

    Private _Name As String
    Private _FullAddress As Long
    Private _Type As String
    Private _ReadWriteAttrib As String
    Private _Value As Integer
    Private _Color As Color
    Private _lstFields As List(Of BadgerField)

    Private _BitsUsedMask As Integer

    Private _Sec_Locked As Integer
    Private _No_Doc As Integer
    Private _FTrim As Integer

    Public Property FTrim As Integer
        Get
            Return _FTrim
        End Get
        Set(value As Integer)
            _FTrim = value
        End Set
    End Property
    Public Property No_Doc As Integer
        Get
            Return _No_Doc
        End Get
        Set(value As Integer)
            _No_Doc = value
        End Set
    End Property
    Public Property Sec_Lock_Access As Integer
        Get
            Return _Sec_Locked
        End Get
        Set(value As Integer)
            _Sec_Locked = value
        End Set
    End Property
    Public Property BitsUsedMask As Integer
        Get
            Return _BitsUsedMask
        End Get
        Set(value As Integer)
            _BitsUsedMask = value
        End Set
    End Property

    Public ReadOnly Property GridColor As Drawing.Color
        Get
            Dim clr As System.Drawing.Color

            If _FTrim = 1 Then

                Dim m As New clsPeripheralMapping
                Dim lngOffset As Long = _FullAddress And 255

                Select Case lngOffset
                    Case m.StatusStart To m.StatusEnd
                        clr = Color.LightCyan
                    Case m.InterruptStart To m.InterruptEnd
                        clr = Color.LightGreen
                    Case m.ReservedStart To m.ReservedEnd
                        clr = Color.White
                    Case m.CommandFTRIMStart To m.CommandFTRIMEnd
                        clr = Color.LightSkyBlue
                    Case m.ConfigStart To m.ConfigEnd
                        clr = Color.LightGoldenrodYellow
                    Case m.ControlFTRIMStart To m.ControlFTRIMEnd
                        clr = Color.LightBlue
                    Case m.TestStart To m.TestEnd
                        clr = Color.LightGray
                    Case m.TrimStart To m.TrimEnd
                        clr = Color.LightPink

                End Select
            Else

                Select Case _FullAddress And 255
                    Case &H0 To &HF
                        clr = Color.LightCyan
                    Case &H10 To &H1F
                        clr = Color.LightGreen
                    Case &H20 To &H3F
                        clr = Color.White
                    Case &H40 To &HDF
                        clr = Color.LightSkyBlue
                    Case &HE0 To &HEF
                        clr = Color.LightGray
                    Case &HF0 To &HFF
                        If IsSummitTrimRegister Then
                            clr = Color.DarkKhaki
                        Else
                            clr = Color.LightGoldenrodYellow
                        End If
                End Select
            End If

            Return clr
        End Get
    End Property
    Public Property RegisterValue As Integer
        Get
            Return _Value
        End Get
        Set(ByVal value As Integer)
            _Value = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property FullAddress As Long
        Get
            Return _FullAddress
        End Get
        Set(ByVal value As Long)
            _FullAddress = value
        End Set
    End Property

    Public Property Type As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            _Type = value
        End Set
    End Property

    Public Property ReadWriteAttribute As String
        Get
            Return _ReadWriteAttrib
        End Get
        Set(ByVal value As String)
            _ReadWriteAttrib = value
        End Set
    End Property
    Public Property Fields As List(Of BadgerField)
        Get
            Return _lstFields
        End Get
        Set(ByVal value As List(Of BadgerField))
            _lstFields = value
        End Set
    End Property

    Public ReadOnly Property GetField(ByVal strFieldName As String) As BadgerField
        Get
            For Each objField As BadgerField In _lstFields
                If objField.Name.ToUpper = strFieldName.ToUpper Then
                    Return objField
                End If
            Next
            Return Nothing

        End Get
    End Property

    Public ReadOnly Property IsSummitTrimRegister As Boolean
        Get
            Dim lngOffset As Long = _FullAddress And 255

            If lngOffset >= &HF0 AndAlso lngOffset <= &HFF Then
                If _No_Doc = 1 Then
                    Return True
                End If
            End If

            Return False
        End Get
    End Property

    Public ReadOnly Property IsNoDocRegister As Boolean
        Get
            If _No_Doc = 1 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

End Class
