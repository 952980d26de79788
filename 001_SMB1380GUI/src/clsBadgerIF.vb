' Declares the shared interfaces that the Badger controls implement, plus the collection type
' behind the status label's item list. IBadgerControlProperties carries designer data, and
' IBadgerRegisterBit carries the register address, bit range and description methods. StatusText
' pairs an index with display text. StatusTextItems stores these pairs and acts as its own type
' descriptor, showing each item as a property named by its position through one
' StatusTextCollectionPropertyDescriptor per item. The remaining interfaces only declare members.
Imports System.ComponentModel
Imports System.Text
Imports SMB1380GUI.BadgerControls
Imports SMB1380GUI.clsBadgerMain

Public Class clsBadgerIF

    Public Interface IBadgerControlProperties
        Property RegisterType() As BadgerRegisterType.BadgerRegisterTypes
        Property HiddenInGUI() As Boolean
        Property PartFamilyList() As String
        Property PartModule() As String
        Property SummitRegisterType() As SummitRegisterType
        Property SettingType As SettingType
    End Interface

    ''' <summary>
    ''' The description methods take no arguments. Each implementer builds the text from its own
    ''' Register, StartingBit and NumOfBits.
    ''' </summary>
    Public Interface IBadgerRegisterBit
        Property Register() As Long
        Property StartingBit() As Byte
        Property NumOfBits() As Byte
        Function RegisterBitDescNoType() As String
        Function RegisterBitDesc() As String
    End Interface

    ''' <summary>
    ''' An index/text pair. The empty constructor leaves Index at 0 and Text as Nothing.
    ''' </summary>
    Public Class StatusText
        Private _intIndex As Int32
        Private _strText As String
        Private _intMaxIndex As Int32

        Public Sub New()

        End Sub

        Public Sub New(ByVal i As Int32, ByVal strTxt As String)
            _intIndex = i
            _strText = strTxt
        End Sub

        Public Property Index() As Int32
            Get
                Return _intIndex
            End Get
            Set(ByVal value As Int32)
                _intIndex = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return _strText
            End Get
            Set(ByVal value As String)
                _strText = value
            End Set
        End Property
       
        ''' <summary>
        ''' Text comes first, then the index: Text "Idle" with Index 2 gives "Idle,2". A Nothing
        ''' text gives ",2".
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.Append(Text)
            sb.Append(",")
            sb.Append(Index)
            Return sb.ToString
        End Function

    End Class

    ''' <summary>
    ''' CollectionBase provides the storage through List. Add, Remove and Item take and return
    ''' StatusText.
    ''' </summary>
    Public Class StatusTextItems : Inherits System.Collections.CollectionBase _
    : Implements ICustomTypeDescriptor


        Public Sub Add(ByVal st As StatusText)
            List.Add(st)
        End Sub

        Public Sub Remove(ByVal st As StatusText)
            List.Remove(st)
        End Sub

        ''' <summary>
        ''' Index runs from 0 to Count - 1. Outside that range, the underlying list throws
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item( _
        ByVal index As Integer) As StatusText
            Get
                Return List.Item(index)
            End Get
        End Property

        ''' <summary>
        ''' Each delegating method passes True, so TypeDescriptor skips this class's own
        ''' ICustomTypeDescriptor and the calls do not loop back into themselves. Only GetProperties
        ''' and GetPropertyOwner give answers of their own.
        ''' </summary>
        Public Function GetAttributes() As AttributeCollection _
        Implements _
        ICustomTypeDescriptor.GetAttributes
            Return TypeDescriptor.GetAttributes _
            (Me, True)
        End Function

        Public Function GetClassName() As String _
         Implements _
         ICustomTypeDescriptor.GetClassName
            Return TypeDescriptor.GetClassName(Me, True)
        End Function

        Public Function GetComponentName() As String _
        Implements _
        ICustomTypeDescriptor.GetComponentName
            Return TypeDescriptor.GetComponentName( _
            Me, True)
        End Function

        Public Function GetConverter() As TypeConverter _
        Implements _
        ICustomTypeDescriptor.GetConverter
            Return TypeDescriptor.GetConverter(Me, True)
        End Function

        Public Function GetDefaultEvent() As EventDescriptor _
        Implements _
        ICustomTypeDescriptor.GetDefaultEvent
            Return TypeDescriptor.GetDefaultEvent(Me, True)
        End Function

        Public Function GetDefaultProperty() As  _
        PropertyDescriptor Implements  _
         ICustomTypeDescriptor.GetDefaultProperty
            Return TypeDescriptor.GetDefaultProperty( _
            Me, True)
        End Function

        Public Function GetEditor(ByVal editorBaseType As _
        Type) As Object _
         Implements  _
        ICustomTypeDescriptor.GetEditor
            Return TypeDescriptor.GetEditor(Me, _
            editorBaseType, True)
        End Function

        Public Function GetEvents() As EventDescriptorCollection _
         Implements  _
        ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(Me, True)
        End Function

        Public Function GetEvents(ByVal attributes() As _
        Attribute) As EventDescriptorCollection    _
        Implements  _
        ICustomTypeDescriptor.GetEvents
            Return Typedescriptor.GetEvents(Me, _
             attributes, True)
        End Function

        ''' <summary>
        ''' Builds one descriptor per stored item, named "#0", "#1" and so on, so three items show
        ''' as three properties. An empty list gives an empty collection. Each descriptor holds an
        ''' index, not the item itself, so it reflects the list as it was when this ran.
        ''' </summary>
        Public Function GetProperties() As  _
        PropertyDescriptorCollection _
        Implements  _
        ICustomTypeDescriptor.GetProperties

            Dim pds As PropertyDescriptorCollection = New PropertyDescriptorCollection(Nothing)

            For i As Int32 = 0 To List.Count - 1

                Dim pd As StatusTextCollectionPropertyDescriptor = New StatusTextCollectionPropertyDescriptor(Me, i)
                pds.Add(pd)
            Next

            Return pds

        End Function

        ''' <summary>
        ''' The attribute filter is ignored, and the same full set is returned.
        ''' </summary>
        Public Function GetProperties(ByVal attributes()  _
          As Attribute) As PropertyDescriptorCollection _
            Implements _
        ICustomTypeDescriptor.GetProperties
            Return GetProperties()
        End Function

        Public Function GetPropertiesSupported(ByVal _
        context As ITypeDescriptorContext) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Returns the collection itself, so the grid treats it as the owner of each item property.
        ''' </summary>
        Public Function GetPropertyOwner(ByVal pd As  _
        PropertyDescriptor) As Object Implements _
        ICustomTypeDescriptor.GetPropertyOwner
            Return Me
        End Function
    End Class

    ''' <summary>
    ''' Shows one collection slot as a property. The component passed to its methods is not used;
    ''' every read goes to the collection captured in the constructor.
    ''' </summary>
    Public Class StatusTextCollectionPropertyDescriptor : Inherits  _
    PropertyDescriptor

        Private collection As StatusTextItems
        Private index As Integer = -1

        Public Sub New(ByVal coll As StatusTextItems,  _
        ByVal indx As Integer)
            ' No attributes are attached, and the name carries the slot number: index 4 gives
            ' "#4".
            MyBase.New("#" + indx.ToString(), Nothing)
            Me.collection = coll
            Me.index = indx
        End Sub

        Public Overrides Function CanResetValue(ByVal _
        component As Object) As Boolean
            Return False
        End Function

        Public Overrides ReadOnly Property ComponentType() As  _
            Type
            Get
                Return Me.collection.GetType()
            End Get
        End Property

        Public Overrides Function GetValue(ByVal component  _
        As Object) As Object
            ' Reads the slot at the stored index. If items were removed after GetProperties ran,
            ' the index may be past the end, and the list then throws.
            Return Me.collection(index)
        End Function

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property PropertyType() As  _
            Type
            Get
                ' Taken from the runtime type of the item now in the slot, which is StatusText for
                ' entries added through Add.
                Return Me.collection(Me.index).GetType()
            End Get
        End Property

        Public Overrides Sub ResetValue(ByVal component As  _
            Object)
        End Sub

        Public Overrides Sub SetValue(ByVal component As  _
        Object, ByVal value As Object)
        End Sub

        ''' <summary>
        ''' Always True, so the serializer writes every slot whatever its value.
        ''' </summary>
        Public Overrides Function ShouldSerializeValue(ByVal _
         component As Object) As Boolean
            Return True
        End Function
    End Class
    
#Region "Interfaces related to the Badger Status Color Control"
    Public Interface ISetting
        'Each Setting instance would have a set of Registers  Register will be set in the SummitSettings design Page
        'BitStreamValue will be read/write from the Badger Controls
        ReadOnly Property Register() As Int32
        ReadOnly Property BitStart() As Int32
        ReadOnly Property NumOfBits() As Int32
        Property Value() As Int32
    End Interface

    Public Interface ISettingStatusOvalColor
        Property TrueColor As System.Drawing.Color
        Property FalseColor As System.Drawing.Color
    End Interface


#End Region

#Region "Interfaces for BadgerADCOptions"
    ''' <summary>
    ''' Declares a byte-decoding interface. GetValue turns a byte array into a Double, GetIndexValue
    ''' maps a Double back to a Long, and ByteCount, FormatString and Unit are read-only properties
    ''' alongside them.
    ''' </summary>
    Public Interface IEncodingDataType
        ReadOnly Property ByteCount() As Int32
        ReadOnly Property FormatString() As String
        Function GetValue(ByVal bytes As Byte()) As Double
        ReadOnly Property Unit() As String
        Function GetIndexValue(ByVal dblValue As Double) As Long

    End Interface

#End Region


End Class
