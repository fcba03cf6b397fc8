' Adds helper types to the form for treating 16-bit words as bytes and bits, along with a Win32
' volume-broadcast structure and a string callback delegate. STW keeps sixteen Boolean flags. Its
' byte setters fill a whole half with all ones or all zeros. Its byte getters pack each half into
' a byte through a BitArray, with Bit0 or Bit8 as the least significant bit. SW instead wraps a
' signed Short and splits it into two bytes with BitConverter. Neither type refers to the other.
Partial Public Class frm_WelletraTool
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Represents the GetText callback method.
    ''' </summary>
    Public Delegate Sub GetTextCallBack(ByVal text As String)


    ''' <summary>
    ''' State is sixteen separate private Boolean fields behind named properties, with no array, so
    ''' a bit can only be reached by its name. Bit0..Bit7 make up the low byte and Bit8..Bit15 the
    ''' high byte.
    ''' </summary>
    Private Class STW

        ''' <summary>
        ''' New(True) loads a fixed preset. Packed, it gives LowByte() = 126 (Bit1 to Bit6) and
        ''' HighByte() = 4 (Bit10).
        ''' </summary>
        Public Sub New(ByVal value As Boolean)
            ' With False the block is skipped and every bit keeps its default of False, so both
            ' byte getters return 0.
            If value Then

                Bit0 = False
                Bit1 = True
                Bit2 = True
                Bit3 = True
                Bit4 = True
                Bit5 = True
                Bit6 = True
                Bit7 = False
                Bit8 = False
                Bit9 = False
                Bit10 = True
                Bit11 = False
                Bit12 = False
                Bit13 = False
                Bit14 = False
                Bit15 = False

            End If
        End Sub

#Region "LowByte"
        Public Function LowByte(ByVal value As Byte) As STW
            ' The If yields Integer 0 or 1, which converts to False or True. So any nonzero value
            ' sets all eight bits instead of copying its own bit pattern: LowByte(5) makes
            ' LowByte() return 255, not 5, and LowByte(0) makes it return 0.
            Me.Bit0 = If(value = 0, 0, 1)
            Me.Bit1 = If(value = 0, 0, 1)
            Me.Bit2 = If(value = 0, 0, 1)
            Me.Bit3 = If(value = 0, 0, 1)
            Me.Bit4 = If(value = 0, 0, 1)
            Me.Bit5 = If(value = 0, 0, 1)
            Me.Bit6 = If(value = 0, 0, 1)
            Me.Bit7 = If(value = 0, 0, 1)
            ' Returning the same instance allows chaining, as in New
            ' STW(False).LowByte(1).HighByte(0).
            Return Me
        End Function

        Public Function LowByte() As Byte
            ' BitArray keeps the order of the Boolean array, so Bit0 becomes the least significant
            ' bit of the byte; with only Bit1 and Bit2 set, the result is 6.
            Dim helpbits As New Collections.BitArray(New Boolean() {Me.Bit0, Me.Bit1, Me.Bit2, Me.Bit3, Me.Bit4, Me.Bit5, Me.Bit6, Me.Bit7})
            ' The array has two elements, but eight bits fill only element 0; element 1 stays zero
            ' and is never returned.
            Dim array As Byte() = New Byte(1) {}
            helpbits.CopyTo(array, 0)

            Return array(0)
        End Function
#End Region

#Region "HighByte"
        ''' <summary>
        ''' Same all-or-nothing rule as LowByte, applied to Bit8..Bit15.
        ''' </summary>
        Public Function HighByte(ByVal value As Byte) As STW
            ' Bit8's setter raises no event, so unlike LowByte this raises Ready not at all.
            ' HighByte(200) followed by HighByte() returns 255.
            Me.Bit8 = If(value = 0, 0, 1)
            Me.Bit9 = If(value = 0, 0, 1)
            Me.Bit10 = If(value = 0, 0, 1)
            Me.Bit11 = If(value = 0, 0, 1)
            Me.Bit12 = If(value = 0, 0, 1)
            Me.Bit13 = If(value = 0, 0, 1)
            Me.Bit14 = If(value = 0, 0, 1)
            Me.Bit15 = If(value = 0, 0, 1)
            Return Me
        End Function

        Public Function HighByte() As Byte
            ' Bit8 lands in the least significant position and Bit15 in the most, so Bit15 alone
            ' packs to 128.
            Dim helpbits As New Collections.BitArray(New Boolean() {Me.Bit8, Me.Bit9, Me.Bit10, Me.Bit11, Me.Bit12, Me.Bit13, Me.Bit14, Me.Bit15})
            Dim array As Byte() = New Byte(1) {}
            helpbits.CopyTo(array, 0)

            Return array(0)
        End Function
#End Region

        ''' <summary>
        ''' Raised only by the Bit0 setter, so LowByte(value) raises it too. The raise inside New
        ''' reaches no handler, because none can be attached before the object exists.
        ''' </summary>
        Public Event Ready(ByVal value As Boolean)

        Private _Bit0 As Boolean
        Public Property Bit0 As Boolean
            Get
                Return _Bit0
            End Get
            Set(ByVal value As Boolean)
                ' Ready is raised on every assignment, even when the value is unchanged, and
                ' carries the new Bit0 value.
                _Bit0 = value
                RaiseEvent Ready(_Bit0)
            End Set
        End Property

        Private _Bit1 As Boolean
        Public Property Bit1 As Boolean
            Get
                Return _Bit1
            End Get
            Set(ByVal value As Boolean)
                _Bit1 = value
            End Set
        End Property

        Private _Bit2 As Boolean
        Public Property Bit2 As Boolean
            Get
                Return _Bit2
            End Get
            Set(ByVal value As Boolean)
                _Bit2 = value
            End Set
        End Property

        Private _Bit3 As Boolean
        Public Property Bit3 As Boolean
            Get
                Return _Bit3
            End Get
            Set(ByVal value As Boolean)
                _Bit3 = value
            End Set
        End Property

        Private _Bit4 As Boolean
        Public Property Bit4 As Boolean
            Get
                Return _Bit4
            End Get
            Set(ByVal value As Boolean)
                _Bit4 = value
            End Set
        End Property

        Private _Bit5 As Boolean
        Public Property Bit5 As Boolean
            Get
                Return _Bit5
            End Get
            Set(ByVal value As Boolean)
                _Bit5 = value
            End Set
        End Property

        Private _Bit6 As Boolean
        Public Property Bit6 As Boolean
            Get
                Return _Bit6
            End Get
            Set(ByVal value As Boolean)
                _Bit6 = value
            End Set
        End Property

        Private _Bit7 As Boolean
        Public Property Bit7 As Boolean
            Get
                Return _Bit7
            End Get
            Set(ByVal value As Boolean)
                _Bit7 = value
            End Set
        End Property

        Private _Bit8 As Boolean
        Public Property Bit8 As Boolean
            Get
                Return _Bit8
            End Get
            Set(ByVal value As Boolean)
                _Bit8 = value
            End Set
        End Property

        Private _Bit9 As Boolean
        Public Property Bit9 As Boolean
            Get
                Return _Bit9
            End Get
            Set(ByVal value As Boolean)
                _Bit9 = value
            End Set
        End Property

        Private _Bit10 As Boolean
        Public Property Bit10 As Boolean
            Get
                Return _Bit10
            End Get
            Set(ByVal value As Boolean)
                _Bit10 = value
            End Set
        End Property

        Private _Bit11 As Boolean
        Public Property Bit11 As Boolean
            Get
                Return _Bit11
            End Get
            Set(ByVal value As Boolean)
                _Bit11 = value
            End Set
        End Property

        Private _Bit12 As Boolean
        Public Property Bit12 As Boolean
            Get
                Return _Bit12
            End Get
            Set(ByVal value As Boolean)
                _Bit12 = value
            End Set
        End Property

        Private _Bit13 As Boolean
        Public Property Bit13 As Boolean
            Get
                Return _Bit13
            End Get
            Set(ByVal value As Boolean)
                _Bit13 = value
            End Set
        End Property

        Private _Bit14 As Boolean
        Public Property Bit14 As Boolean
            Get
                Return _Bit14
            End Get
            Set(ByVal value As Boolean)
                _Bit14 = value
            End Set
        End Property

        Private _Bit15 As Boolean
        Public Property Bit15 As Boolean
            Get
                Return _Bit15
            End Get
            Set(ByVal value As Boolean)
                _Bit15 = value
            End Set
        End Property
    End Class

#Region "SW"
    ''' <summary>
    ''' BitConverter follows machine byte order. On little-endian Windows, element 0 is the less
    ''' significant byte, so Value = &amp;H1234 gives LowByte &amp;H34 and HighByte &amp;H12.
    ''' </summary>
    Private Structure SW
        ''' <summary>
        ''' Value is signed, so -1 has both bytes &amp;HFF and both getters return 255.
        ''' </summary>
        Public Property Value As Short
        Public Function LowByte() As Byte
            ' Each call builds a fresh two-byte array from the current Value, so LowByte and
            ' HighByte read Value independently of each other.
            Return BitConverter.GetBytes(Value)(0)
        End Function
        Public Function HighByte() As Byte
            Return BitConverter.GetBytes(Value)(1)
        End Function
    End Structure
#End Region

#Region "DBV"
    ''' <summary>
    ''' Field order and widths follow the Win32 DEV_BROADCAST_VOLUME layout, and a VB Structure is
    ''' laid out sequentially by default, so reordering or resizing fields would misread marshaled
    ''' data.
    ''' </summary>
    Private Structure DEV_BROADCAST_VOLUME
        ''' <summary>
        ''' In the Win32 layout this header field holds the size of the whole structure in bytes.
        ''' </summary>
        Public Dbcv_Size As Integer
        Public Dbcv_Devicetype As Integer
        Public Dbcv_Reserved As Integer
        ''' <summary>
        ''' Each set bit stands for one drive letter, bit 0 for A, so &amp;H8 (bit 3) means drive D.
        ''' </summary>
        Public Dbcv_Unitmask As Integer
        ''' <summary>
        ''' Short matches the 16-bit WORD the Win32 layout uses for the flags, keeping the total
        ''' size consistent.
        ''' </summary>
        Public Dbcv_Flags As Short
    End Structure
#End Region

End Class
