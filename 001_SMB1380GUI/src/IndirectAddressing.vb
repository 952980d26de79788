''' <summary>
''' Holds fixed register offsets and IDs for two memory-interface register blocks and returns them
''' through read-only properties, with no state that changes. The SPMI wrapper creates a new
''' instance in each indirect-access call and reads SLAVE_ID, PBS_PERIPHERAL_ID and the MEM_INTF_*
''' offsets from it. An indirect access first writes the target address into the ADDR_LSB and
''' ADDR_MSB offsets. It then moves data through the WR_DATA or RD_DATA offsets, all sent under the
''' combined slave and peripheral value the wrapper builds.
''' </summary>
Public Class IndirectAddressing

    Private Const _PBSMEM_IF_ADDRESS As Integer = &H7000
    ''' <summary>
    ''' Full address of the block, with the peripheral ID in the high byte and offset zero in the
    ''' low byte. &amp;H4400 splits into &amp;H44, the value PERIPHERAL_ID returns, and &amp;H00.
    ''' </summary>
    Private Const _FGMEM_IF_ADDRESS As Integer = &H4400

    ''' <summary>
    ''' Offsets inside a peripheral. For address &amp;H0123 the wrapper writes &amp;H23 to ADDR_LSB
    ''' (&amp;H61) and &amp;H01 to ADDR_MSB (&amp;H62). The four RD_DATA offsets run &amp;H67 to
    ''' &amp;H6A in a row, so one 4-byte read starting at RD_DATA0 returns all of them.
    ''' </summary>
    Private Const _MEM_INTF_CFG As Integer = &H50
    Private Const _MEM_INTF_CTL As Integer = &H51
    Private Const _MEM_INTF_ADDR_LSB As Integer = &H61
    Private Const _MEM_INTF_ADDR_MSB As Integer = &H62
    Private Const _MEM_INTF_WR_DATA0 As Integer = &H63
    Private Const _MEM_INTF_WR_DATA1 As Integer = &H64
    Private Const _MEM_INTF_WR_DATA2 As Integer = &H65
    Private Const _MEM_INTF_WR_DATA3 As Integer = &H66
    Private Const _MEM_INTF_RD_DATA0 As Integer = &H67
    Private Const _MEM_INTF_RD_DATA1 As Integer = &H68
    Private Const _MEM_INTF_RD_DATA2 As Integer = &H69
    Private Const _MEM_INTF_RD_DATA3 As Integer = &H6A

    ''' <summary>
    ''' Same roles as the block above, but the address bytes sit at &amp;H42 and &amp;H43 and the
    ''' data at &amp;H48 to &amp;H4F. These values cannot be swapped for the MEM_INTF ones.
    ''' </summary>
    Private Const _PBS_MEM_INTF_CFG As Integer = &H40
    Private Const _PBS_MEM_INTF_CTL As Integer = &H41
    Private Const _PBS_MEM_INTF_ADDR_LSB As Integer = &H42
    Private Const _PBS_MEM_INTF_ADDR_MSB As Integer = &H43
    Private Const _PBS_MEM_INTF_WR_DATA0 As Integer = &H48
    Private Const _PBS_MEM_INTF_WR_DATA1 As Integer = &H49
    Private Const _PBS_MEM_INTF_WR_DATA2 As Integer = &H4A
    Private Const _PBS_MEM_INTF_WR_DATA3 As Integer = &H4B
    Private Const _PBS_MEM_INTF_RD_DATA0 As Integer = &H4C
    Private Const _PBS_MEM_INTF_RD_DATA1 As Integer = &H4D
    Private Const _PBS_MEM_INTF_RD_DATA2 As Integer = &H4E
    Private Const _PBS_MEM_INTF_RD_DATA3 As Integer = &H4F

    Public ReadOnly Property FGMEM_IF_ADDRESS() As Integer
        Get
            Return _FGMEM_IF_ADDRESS
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_CFG() As Integer
        Get
            Return _MEM_INTF_CFG
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_CTL() As Integer
        Get
            Return _MEM_INTF_CTL
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_ADDR_LSB() As Integer
        Get
            Return _MEM_INTF_ADDR_LSB
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_ADDR_MSB() As Integer
        Get
            Return _MEM_INTF_ADDR_MSB
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_WR_DATA0() As Integer
        Get
            Return _MEM_INTF_WR_DATA0
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_WR_DATA1() As Integer
        Get
            Return _MEM_INTF_WR_DATA1
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_WR_DATA2() As Integer
        Get
            Return _MEM_INTF_WR_DATA2
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_WR_DATA3() As Integer
        Get
            Return _MEM_INTF_WR_DATA3
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_RD_DATA0() As Integer
        Get
            Return _MEM_INTF_RD_DATA0
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_RD_DATA1() As Integer
        Get
            Return _MEM_INTF_RD_DATA1
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_RD_DATA2() As Integer
        Get
            Return _MEM_INTF_RD_DATA2
        End Get
    End Property

    Public ReadOnly Property MEM_INTF_RD_DATA3() As Integer
        Get
            Return _MEM_INTF_RD_DATA3
        End Get
    End Property

    ''' <summary>
    ''' Returns the same value as FGMEM_IF_ADDRESS.
    ''' </summary>
    Public ReadOnly Property FULL_ADDRESS() As Integer
        Get
            Return _FGMEM_IF_ADDRESS
        End Get
    End Property

    ''' <summary>
    ''' The wrapper ORs &amp;H2 into the slave ID, so zero here goes out as 2. GetSIDPID(0,
    ''' &amp;H70) gives ((0 Or 2) &lt;&lt; 8 Or &amp;H70) &lt;&lt; 8 = &amp;H27000.
    ''' </summary>
    Public ReadOnly Property SLAVE_ID() As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property PERIPHERAL_ID() As Integer
        Get
            Return &H44
        End Get
    End Property

    ''' <summary>
    ''' Peripheral ID under which each wrapper method that creates an instance of this class sends
    ''' its reads and writes.
    ''' </summary>
    Public ReadOnly Property PBS_PERIPHERAL_ID() As Integer
        Get
            Return &H70
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_CFG() As Integer
        Get
            Return _PBS_MEM_INTF_CFG
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_CTL() As Integer
        Get
            Return _PBS_MEM_INTF_CTL
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_ADDR_LSB() As Integer
        Get
            Return _PBS_MEM_INTF_ADDR_LSB
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_ADDR_MSB() As Integer
        Get
            Return _PBS_MEM_INTF_ADDR_MSB
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_WR_DATA0() As Integer
        Get
            Return _PBS_MEM_INTF_WR_DATA0
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_WR_DATA1() As Integer
        Get
            Return _PBS_MEM_INTF_WR_DATA1
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_WR_DATA2() As Integer
        Get
            Return _PBS_MEM_INTF_WR_DATA2
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_WR_DATA3() As Integer
        Get
            Return _PBS_MEM_INTF_WR_DATA3
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_RD_DATA0() As Integer
        Get
            Return _PBS_MEM_INTF_RD_DATA0
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_RD_DATA1() As Integer
        Get
            Return _PBS_MEM_INTF_RD_DATA1
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_RD_DATA2() As Integer
        Get
            Return _PBS_MEM_INTF_RD_DATA2
        End Get
    End Property

    Public ReadOnly Property PBS_MEM_INTF_RD_DATA3() As Integer
        Get
            Return _PBS_MEM_INTF_RD_DATA3
        End Get
    End Property

End Class
