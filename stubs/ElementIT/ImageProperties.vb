' Stand-in for ElementIT's ImageProperties, written from BabyMonitor's callers (frmGallery.MediaDetails.vb): the property items
' of a System.Drawing.Image (Image.PropertyItems), each with its value decoded by its type, and the names of the
' standard properties.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace ElementIT.ImageProperties

    ''' <summary>The kind of a property's value; the numbers are the type codes of Image.PropertyItems.</summary>
    Public Enum PropertyType
        ByteArray = 1
        ASCIIString = 2
        ShortArray = 3
        LongArrayUnsigned = 4
        RationalArrayUnsigned = 5
        Undefined = 7
        LongArray = 9
        RationalArray = 10
    End Enum

    Public Class Int32Fraction
        Public Sub New(ByVal numerator As Integer, ByVal denominator As Integer)
            Me.Numerator = numerator
            Me.Denominator = denominator
        End Sub

        Public ReadOnly Property Numerator As Integer
        Public ReadOnly Property Denominator As Integer

        Public Overrides Function ToString() As String
            Return Numerator & "/" & Denominator
        End Function
    End Class

    ''' <summary>
    ''' One property. Value is a single element when the property has one (IsSingleItemValue), else an array:
    ''' Byte() for ByteArray, Undefined and ASCIIString (the text with its closing null), Short(), UInteger(),
    ''' Integer() or Int32Fraction(). arrayLength is the number of elements.
    ''' </summary>
    Public Class ImagePropertyItem
        Public Sub New(ByVal item As PropertyItem)
            Id = item.Id
            Type = If([Enum].IsDefined(GetType(PropertyType), CInt(item.Type)), CType(item.Type, PropertyType), PropertyType.Undefined)
            Dim bytes() As Byte = If(item.Value, New Byte() {})
            Dim values As Array
            Select Case Type
                Case PropertyType.ShortArray
                    values = Decode(bytes, 2, Function(b, i) BitConverter.ToInt16(b, i))
                Case PropertyType.LongArrayUnsigned
                    values = Decode(bytes, 4, Function(b, i) BitConverter.ToUInt32(b, i))
                Case PropertyType.LongArray
                    values = Decode(bytes, 4, Function(b, i) BitConverter.ToInt32(b, i))
                Case PropertyType.RationalArray, PropertyType.RationalArrayUnsigned
                    values = Decode(bytes, 8, Function(b, i) New Int32Fraction(BitConverter.ToInt32(b, i), BitConverter.ToInt32(b, i + 4)))
                Case Else
                    values = bytes
            End Select
            arrayLength = values.Length
            IsSingleItemValue = values.Length = 1 AndAlso Type <> PropertyType.ASCIIString
            Value = If(IsSingleItemValue, values.GetValue(0), values)
        End Sub

        Private Shared Function Decode(Of T)(ByVal bytes() As Byte, ByVal size As Integer, ByVal read As Func(Of Byte(), Integer, T)) As T()
            Dim values(bytes.Length \ size - 1) As T
            For i As Integer = 0 To values.Length - 1
                values(i) = read(bytes, i * size)
            Next
            Return values
        End Function

        Public ReadOnly Property Id As Integer
        Public ReadOnly Property Type As PropertyType
        Public ReadOnly Property Value As Object
        Public ReadOnly Property IsSingleItemValue As Boolean
        Public ReadOnly Property arrayLength As Integer
    End Class

    ''' <summary>The property items of an image.</summary>
    Public Class ImageProperties
        Implements IEnumerable(Of ImagePropertyItem)

        Private ReadOnly items As New List(Of ImagePropertyItem)

        Public Sub New(ByVal image As Image)
            For Each item As PropertyItem In image.PropertyItems
                items.Add(New ImagePropertyItem(item))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ImagePropertyItem) Implements IEnumerable(Of ImagePropertyItem).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class PropertyItemInfo
        Public Sub New(ByVal id As Integer, ByVal name As String)
            Me.Id = id
            Me.Name = name
        End Sub

        Public ReadOnly Property Id As Integer
        Public ReadOnly Property Name As String

        Public Overrides Function ToString() As String
            Return Name & " (0x" & Id.ToString("X4") & ")"
        End Function
    End Class

    ''' <summary>Names of the common standard (EXIF and TIFF) properties.</summary>
    Public Class StandardProperties
        Private Shared ReadOnly Names As New Dictionary(Of Integer, String) From {
            {&H100, "ImageWidth"}, {&H101, "ImageLength"}, {&H10E, "ImageDescription"}, {&H10F, "Make"},
            {&H110, "Model"}, {&H112, "Orientation"}, {&H11A, "XResolution"}, {&H11B, "YResolution"},
            {&H128, "ResolutionUnit"}, {&H131, "Software"}, {&H132, "DateTime"}, {&H13B, "Artist"},
            {&H8298, "Copyright"}, {&H829A, "ExposureTime"}, {&H829D, "FNumber"}, {&H8769, "ExifIFD"},
            {&H8827, "ISOSpeedRatings"}, {&H9000, "ExifVersion"}, {&H9003, "DateTimeOriginal"},
            {&H9004, "DateTimeDigitized"}, {&H9204, "ExposureBiasValue"}, {&H9209, "Flash"}, {&H920A, "FocalLength"}, {&H9286, "UserComment"},
            {&HA000, "FlashpixVersion"}, {&HA001, "ColorSpace"}, {&HA002, "PixelXDimension"}, {&HA003, "PixelYDimension"}}

        ''' <summary>The property's name, or "Unknown" for an id not in the list.</summary>
        Public Shared Function GetPropertyInfoById(ByVal id As Integer) As PropertyItemInfo
            Dim name As String = Nothing
            If Not Names.TryGetValue(id, name) Then name = "Unknown"
            Return New PropertyItemInfo(id, name)
        End Function
    End Class

End Namespace
