''' <summary>
''' Declarations for the watchdog DLL and the flag and mask values its calls take and return. Many
''' masks reuse the same bit values across groups, so a value only has meaning against the call and
''' field it came from.
''' </summary>
Module PCI_WD_DLL_Int


#Region " Enumerations and constants"

#Region " Enumerations"

    ' enumerates errors that are passed to _
    ' the error handling routine in frmWDRoot_pci
    Public Enum WDogFlags
        ''' <summary>
        ''' Members without an explicit value count up from the one before, so WD_DEVICE_NOT_FOUND
        ''' is 1 and WD_BD_TYPE_UNKNOWN is 14. Inserting a member in the middle shifts every later
        ''' code.
        ''' </summary>
        WD_OK = 0
        WD_DEVICE_NOT_FOUND
        WD_DEVICE_NOT_OPENED
        WD_INVALID_HANDLE
        WD_FAIL_COMM_INIT
        WD_IO_ERROR
        WD_IO_READ_FAILED
        WD_IO_WRITE_FAILED
        WD_RX_CHECKSUM_ERROR
        WD_TX_CHECKSUM_ERROR
        WD_INVALID_COMMAND
        WD_OPEN_EX_ERROR
        WD_OPEN_EX_COMM_ERR
        WD_COMM_VAL_ERR
            WD_BD_TYPE_UNKNOWN

        ' usb specific
        WD_USB_DISABLE_FAIL = &H100
        ''' <summary>
        ''' Counts up from &amp;H100, so this is &amp;H101 and the next is &amp;H102. The pci block
        ''' likewise runs &amp;H140 - &amp;H142 and the eusb block &amp;H180 - &amp;H186.
        ''' </summary>
        WD_USB_ENABLE_FAIL
        WD_USB_FIND_COMM_ERROR

        ' pci specific
        WD_PCI_DISABLE_FAIL = &H140
        WD_PCI_ENABLE_FAIL
        WD_PCI_FIND_COMM_ERROR

        ' eusb specific
        WD_EUSB_DISABLE_FAIL = &H180
        WD_EUSB_ENABLE_FAIL
        WD_EUSB_FIND_COMM_ERROR
        WD_FTD2XX_DLL_NOT_FOUND
        WD_FTD2XX_DLL_VER_ERR
            WD_INVALID_INFO_STRUCTURE
            WD_INVALID_IP_ADDRESS

        ' serial specific
        WD_SERIAL_NO_COMM_PORT = &H200
        ''' <summary>
        ''' Serial codes run &amp;H200 - &amp;H202.
        ''' </summary>
        WD_SERIAL_NO_DEVICE
        WD_SERIAL_FIND_COMM_ERROR

        ''' <summary>
        ''' &amp;H80000000 is an Integer literal in Visual Basic, so this member is negative
        ''' (-2147483648). A "less than zero" test on a result also catches it.
        ''' </summary>
        WD_SERIAL_DATA_CONVERTED = &H80000000

        ' Firmware errors _
        ' firmware errors are built from the firmware error + _
        ' &HFF000000
        WD_WDOG_FIRMWARE_ERR_FLAG = &HFF000000
        ''' <summary>
        ''' These count up from &amp;HFF000000, so they are &amp;HFF000001 to &amp;HFF000004, and
        ''' all are negative as Integer.
        ''' </summary>
        WD_USB_FIRMWARE_ERROR
        WD_PCI_FIRMWARE_ERROR
        WD_EUSB_FIRMWARE_ERROR
        WD_SERIAL_FIRMWARE_ERROR

        ''' <summary>
        ''' -1 is &amp;HFFFFFFFF, which does not collide with the firmware values above.
        ''' </summary>
        WD_OTHER_ERROR = -1
    End Enum

    ''' <summary>
    ''' WD_TYPE_NONE_FOUND is 0, and the others run 1 to 7 in the order listed.
    ''' </summary>
    Public Enum WDogTypes
        WD_TYPE_NONE_FOUND = 0
        WD_TYPE_USB_V1
        WD_TYPE_PCI
        WD_TYPE_PCI_TYP2
        WD_TYPE_PCI_EXP
        WD_TYPE_ETH_USB
        WD_TYPE_INT_SER
        WD_TYPE_EXT_SER
    End Enum

#End Region

#Region " Constants"


    ' bit masks for WDStatus returned in the "DeviceInfo" structure _
    '  returned by WD_GetDeviceInfo()
    Public Const WD_STAT_PCI_ENTP = &H200000      ' pci_option_mode = 1
    Public Const WD_STAT_PCI_WDIS = &H100000      ' pci_option_mode wdog disabled
    Public Const WD_STAT_PCI_TTRP = &H40000       ' low temperature 2 tripped
    Public Const WD_STAT_PCI_WTRP = &H10000       ' low temperature 1 tripped
    Public Const WD_STAT_ETH_IP_SET = &H40        ' ip address is set
    Public Const WD_STAT_ETH_ENABLED = &H20       ' ethernet is enabled
    Public Const WD_STAT_CMD_DISABLED = &H8       ' command mode disabled
    Public Const WD_STAT_POD_DSW_DELAY = &H4      ' power on delay from dsw
    Public Const WD_STAT_POD_ACTIVE = &H2         ' in power on delay 
    Public Const WD_STAT_ACTIVE_ARMED = &H1       ' watchdog disabled / pod reached zero

    ' bit masks for WDDiag returned in the "DeviceInfo" structure _
    '  returned by WD_GetDeviceInfo()
    Public Const WD_DIAG_ARP_ERROR = &H40
    Public Const WD_DIAG_NV_WRITE_FAIL = &H20
    Public Const WD_DIAG_MAC_INVALID = &H10
    Public Const WD_DIAG_NV_CORRUPTED = &H8
    Public Const WD_DIAG_ETHER_OK = &H4
    Public Const WD_DIAG_NVMEM_OK = &H2
    Public Const WD_DIAG_TEMP_OK = &H1

#Region " Dsw Bits"

    ' bit masks for WDDsw_rd returned in the "DeviceInfo" structure _
    '  returned by WD_GetDeviceInfo()
    Public Const WD_DSW_OVERTEMP_RESET = &H10     ' override temp enabled
    Public Const WD_DSW_POWER_ON_DELAY = &H8      ' power on delay used
    Public Const WD_DSW_WDOG_TIME4 = &H4          ' watchdog time 4 - 256hex sec
    Public Const WD_DSW_WDOG_TIME2 = &H2          ' watchdog time 2 - 16hex sec
    Public Const WD_DSW_WDOG_TIME1 = &H1          ' watchdog time 1 - 1hex sec
    Public Const WD_DSW_BUZZER_DISABLE = &H20     ' buzzer is off
    ''' <summary>
    ''' These share &amp;H80 and &amp;H40 with the passive/active, relay and IES masks below. Which
    ''' one applies depends on which switch byte and which board is being read.
    ''' </summary>
    Public Const WD_DSW_ETH_OPTION1 = &H80        ' reserved for firmware
    Public Const WD_DSW_ETH_OPTION2 = &H40        ' reserved for firmware

    Public Const WD_DSW_PASSIVE_MODE = &H80       ' set passive command mode
    Public Const WD_DSW_ACTIVE_MODE = &H40       ' set active command mode

    Public Const WD_DSW_RLY1_TEMP_MODE = &H80    ' set relay 1 temp mode 
    Public Const WD_DSW_RLY1_MODE = &H40         ' set relay 1 p/o/l mode 
    Public Const WD_DSW_RLY2_MODE = &H20         ' set relay 2 default mode 

    Public Const WD_DSW_IES_MONITOR = &H80        ' enable monitor
    Public Const WD_DSW_IES_COMMAND = &H40        ' enable command
    Public Const WD_DSW_IES_RINGMON = &H20        ' enable ring monitor
    Public Const WD_DSW_IES_POD = &H10            ' enable power on delay 

    ' used in pci dsw #2
    Public Const WD_DSW_IS_OVERTEMP_RST = &H8     ' enable override temp

    ' used in "exp" dsw  #1
    Public Const WD_DSW_EXS_NOTUSED = &H8         ' not used @ this time

#End Region

#End Region

#Region " Structure defs for wog_lib_int.dll 'WDog pci' type specific tasks "

    ''' <summary>
    ''' Module level, so every form shares one status and one handle. Only one open board can be
    ''' held here at a time.
    ''' </summary>
    Public wdStatus As Integer              ' 1 byte
    Public wdHandle As Integer

    ' max info and error msg buffer size
    Public Const INFO_ERR_BUFF_MAXSIZE = 256

#End Region

#Region " Bit mask used in WD_SetPowerOnDlyTimes "

    Public Const WD_POD_SETNVPOD = &H2    ' set nvram power-on-delay 
    ''' <summary>
    ''' These are separate bits, and both together are &amp;H3.
    ''' </summary>
    Public Const WD_POD_SETPOD = &H1     ' set current power-on-delay 

    '  And used in WD_GetPowerOnDlyTimes and WD_GetWdogTimes to return _
    '  value read from nvram as being undetermined or not used in _
    '  update sequence, therefor ignored 
    Public Const WD_POD_SET_IGNORE = &H1    ' nv value was read then ignored

#End Region

#Region " Bit mask used in WD_SetWdogTimes "

    ''' <summary>
    ''' Same layout as the power-on-delay flags: &amp;H2 for nvram, &amp;H1 for the current value,
    ''' &amp;H3 for both.
    ''' </summary>
    Public Const WD_SETNV_TIMEOUT = &H2
    Public Const WD_SET_TIMEOUT = &H1

#End Region

#Region " WD_ClearResetCount "

    ' reg value to write 
    Public Const WD_CLEAR_RST_CNT = &H1

#End Region

#Region " bit mask used in WD_GetSetNvTempOffset "

    Public Const WD_TEMP_OFF_WREN = &H1     ' enabled bit in Option byte 3

#End Region

#Region " bit masks used in WD_GetSet_NV_LowTempOptions "

    ''' <summary>
    ''' The error bits sit above bit 15, away from the &amp;H8000 write enable and the option bits
    ''' in the low byte. This lets the ByRef pFlag of WD_GetSetNvLowTempOption carry both request
    ''' and result in one Integer.
    ''' </summary>
    Public Const WD_LOWTEMP_ERR2 = &H20000    ' options var has err 2
    Public Const WD_LOWTEMP_ERR1 = &H10000    ' options var has err 1

    Public Const WD_LOWTEMP_WREN = &H8000   ' used to set NV memory
    Public Const WD_LOWTEMP_OPTCLR = &H80

    Public Const WD_LOWTEMP_ACTIVE = &H10   ' returned value 
    Public Const WD_LOWTEMP2_RSTEN = &H8    ' set value
    Public Const WD_LOWTEMP2_BUZEN = &H4    ' set value
    Public Const WD_LOWTEMP1_AUXEN = &H2    ' set value
    Public Const WD_LOWTEMP1_BUZEN = &H1    ' set value

#End Region

#Region " fields used in call to EnableDisable() "

    ''' <summary>
    ''' Two distinct codes for iFlagSet rather than one on/off bit.
    ''' </summary>
    Public Const WD_WDOG_ENABLE = &H2
    Public Const WD_WDOG_DISABLE = &H1


#End Region

#Region " bit masks used in WD_Get Set _NV_RelayPulse "

    Public Const WD_RLY_PLS_WREN = &H1     ' nv write enable bit

#End Region

#Region " Buzzer "

    ' used by WD_GetBuzzer
    Public Const WD_BUZZ_GET_NOT_NV = 1 << 16

    ' used in buzzer_nv_bits = Option 0 _
    Public Const WD_BUZZ_NV_CNTL_EN = 1 << 15
    ''' <summary>
    ''' Worked values: 1 &lt;&lt; 15 is &amp;H8000, 1 &lt;&lt; 14 is &amp;H4000, 1 &lt;&lt; 13 is
    ''' &amp;H2000 and 1 &lt;&lt; 12 is &amp;H1000. WD_BUZZ_GET_NOT_NV above is &amp;H10000.
    ''' </summary>
    Public Const WD_BUZZ_CNTL_EN = 1 << 14
    Public Const WD_BUZZ_NV_DISABLE = 1 << 13  ' only in opt_var bits 13-15
    Public Const WD_BUZZ_DISABLE = 1 << 12  ' only in opt_var bits 12-15

    '  in pci_options_var
    Public Const WD_BUZZ_NV_WREN = &H2   ' set nv write bit in pci_options_var
    ''' <summary>
    ''' These low bits reuse &amp;H2 and &amp;H1 from other groups and apply only to
    ''' pci_options_var.
    ''' </summary>
    Public Const WD_BUZZ_ON_EN = &H1   ' set buzz_on bit in pci_options_var

#End Region

#Region " Set/Get User code - password write enable in He "

    Public Const WD_USE_CODE_WREN = 1

#End Region

#Region " Enable/Disable PC Reset "

    ''' <summary>
    ''' Bits 16 - 19 report the outcome, while bits 0 - 1 (WD_PC_RESET_DIS, WD_PC_RESET_EN) make the
    ''' request, so the two sets never overlap.
    ''' </summary>
    Public Const WD_PC_RESET_NO_PEND = 1 << 19  ' No Reset request pending (OK)
    Public Const WD_PC_RESET_NO_TR = 1 << 18    ' No Temp Related
    Public Const WD_PC_RESET_NO_DIS = 1 << 17   ' Reset NOT disabled
    Public Const WD_PC_RESET_REJECT = 1 << 16   ' Reset Rejected (OK)
    Public Const WD_PC_RESET_DIS = &H2
    Public Const WD_PC_RESET_EN = &H1

#End Region

#Region " Get/Set nv AUX relay "

    ' masks used in call to WD_GetSetAuxRelay
    ' * command byte bits 7,1, 3-0 *

    ' set the command byte bits here
    Public Const WD_AUX_RLY_INVRT_EN = 1 << 11   ' bit 11 of cmd opt ' COS
    ''' <summary>
    ''' 1 &lt;&lt; 8 through 1 &lt;&lt; 11 give &amp;H100 - &amp;H800, above the data bits in the
    ''' low byte. Enable flags and data therefore go in one iRelaySet value, e.g. WD_AUX_RLY_EN Or
    ''' WD_AUX_RLY_ON = &amp;H101.
    ''' </summary>
    Public Const WD_AUX_RLY_HTEMP_EN = 1 << 10   ' bit 10 of var   ' COS
    Public Const WD_AUX_RLY_RST_EN = 1 << 9      ' bit  9 of var
    Public Const WD_AUX_RLY_EN = 1 << 8          ' bit  8 of var

    ' pci types valid data bit - see manual I/Us
    Public Const WD_AUX_RLY_INVRT = &H80   ' (b7)
    Public Const WD_AUX_RLY_HTEMP_ON = &H40   ' (b6)

    ' common to all types - see manual I/Us
    Public Const WD_AUX_RLY_LATCH = &H4    ' (b2)
    Public Const WD_AUX_RLY_PULSE = &H2    ' (b1)
    Public Const WD_AUX_RLY_ON = &H1    ' (b0)

#End Region

#Region " Reset to AUX relay flags "

    ' masks used in call to WD_GetSetRstToAuxRelay
    ' * command byte bits 7,1, 3-0 *
    Public Const WD_RSTAUX_CLEAR_OPTION = 1 << 13   ' bit 13 of var
    ''' <summary>
    ''' The clear flags are &amp;H2000 and &amp;H1000, above both the enable bits (&amp;H100 -
    ''' &amp;H800) and the data byte.
    ''' </summary>
    Public Const WD_RSTAUX_CLEAR_NVOPT = 1 << 12    ' bit 12 of var

    ' set the command byte bits here
    Public Const WD_RSTAUX_RLY_INVRT_EN = 1 << 11   ' bit 11 of var
    Public Const WD_RSTAUX_RLY_RST_EN = 1 << 9      ' bit  9 of var
    Public Const WD_RSTAUX_RLY_ONOFF_EN = 1 << 8      ' bit  8 of var

    ' pci types valid data bit - see manual I/Us
    Public Const WD_RSTAUX_RLY_INVRT = &H80   ' (b7)
    Public Const WD_RSTAUX_RLY_ISAUX = &H10   ' nv var only

    ' common to all types - see manual I/Us
    Public Const WD_RSTAUX_RLY_LATCH = &H4    ' (b2)
    Public Const WD_RSTAUX_RLY_PULSE = &H2    ' (b1)
    Public Const WD_RSTAUX_RLY_ON = &H1    ' (b0)

#End Region

#Region " Digital Ins and related "

    ' Common to all types
    Public Const WD_DIG_CLR_EXTCNT = 1 << 8
    ''' <summary>
    ''' WD_DIG_CLR_EXTCNT is &amp;H100, and the edge bits below it are &amp;H80, &amp;H40, &amp;H20
    ''' and &amp;H10.
    ''' </summary>
    Public Const WD_DIG_IN_EDGE_EN = 1 << 7
    Public Const WD_DIG_IN_EDGE = 1 << 6
    Public Const WD_DIG_IN_NVWR_EN = 1 << 5
    Public Const WD_DIG_IN_NVEDGE = 1 << 4

    ' Copied from PCI pci_options var
    Public Const WD_DIG_IN_ERROR = 1 << 15      ' Low temp error bits
    ''' <summary>
    ''' &amp;H80 and &amp;H40 here equal WD_DIG_IN_EDGE_EN and WD_DIG_IN_EDGE above. The two groups
    ''' are told apart only by where the value came from.
    ''' </summary>
    Public Const WD_DIG_IN_EDGE_ACT = &H80     ' falling 0->1 
    Public Const WD_DIG_IN_NVEDGE_ACT = &H40     ' falling 0->1

    ''' <summary>
    ''' Plain values 2 and 1, not part of the bit groups above.
    ''' </summary>
    Public Const WD_DIGITAL_IN_EDGE = 2
    Public Const WD_DIGITAL_IN_HIGH = 1

#End Region

#Region " Enable/Disable Set/GetPciPciDigitalInOut"

    Public Const WD_PCI_DIG_OUT_EN = &H1                  ' enable digital output
    ''' <summary>
    ''' &amp;H800, &amp;H400, &amp;H200 and &amp;H100 put the nv write enables in the second byte,
    ''' above the state bits (&amp;H1 - &amp;H20) in the low byte.
    ''' </summary>
    Public Const WD_PCI_INVRT_EN = 1 << 11       ' write to no vol in invrt bit
    Public Const WD_PCI_HDW2_EN = 1 << 10        ' write to no vol in the hdw2 bit
    Public Const WD_PCI_RLY2_EN = 1 << 9         ' write to no vol in the rly2 bit
    Public Const WD_PCI_RLY1_EN = 1 << 8         ' write to no vol in the rly1 bit

    Public Const WD_PCI_NV_INVRT = &H20
    Public Const WD_PCI_INVRT_ON = &H10
    Public Const WD_PCI_HDW_EXCL_ON = &H8
    Public Const WD_PCI_HDW_RLY2_ON = &H4
    Public Const WD_PCI_RLY2_ON = &H2
    Public Const WD_PCI_RLY1_ON = &H1

#End Region

#Region " Enable/Disable Set/Get Power Module"

    Public Const WD_POWERMODULE_ON = 1
    Public Const WD_POWERMODULE_OFF = 2

#End Region

#Region " Enable ethernet access "

    Public Const WD_ETH_ALLOW_WREN = &H1

#End Region

#Region " Set/Get Ip addr and udp port val"

    ' used in call to SetIpAddresses
    Public Const WD_NV_IPADD_WREN = &H2
    Public Const WD_IP_ACTIVATE_NOW = &H1

    ' register mask used in call to GetIpAddresses
    Public Const WD_NV_IPADD_RDEN = &H1

    ' used in call to WD_GetSetNvUdpPortNum
    Public Const WD_NV_UDP_PORT_WREN = &H1

#End Region

#Region " bit masks used in WD_Get Set NV_Usb Suspend mode reg "

    ' used in WD_GetSet NV_SuspendMode function
    Public Const WD_OVRR_DHCP_IP = &HC0   ' Mask 1100_0000
    ''' <summary>
    ''' WD_OVRR_DHCP_IP (&amp;HC0) is both of these bits together. Test it with (x And
    ''' WD_OVRR_DHCP_IP) = WD_OVRR_DHCP_IP, because a nonzero And with &amp;H80 or &amp;H40 alone is
    ''' also true when DHCP is set.
    ''' </summary>
    Public Const WD_OVRR_NVMEM_IP = &H80   ' Mask 1000_0000
    Public Const WD_OVRR_FIXED_IP = &H40   ' Mask 0100_0000

#End Region

#Region " Reboot Ethernet "

    Public Const WD_REBOOT_ETHERNET = &H2
    Public Const WD_RESET_ETHERNET = &H1

#End Region


#Region " Set/Get USB suspend mode "

    Public Const WD_SUSPEND_IGNORE = &H4

    Public Const WN_NV_IGNORE_WREN = &H2
    Public Const WN_NV_SUSP_TIME_WREN = &H1

#End Region

#Region " fields used in call to GetEtherAllowed()/SetEthermAllowed "

    ''' <summary>
    ''' One bit per DLL call, &amp;H1 through &amp;H8000, so the full set fits in 16 bits (two
    ''' bytes).
    ''' </summary>
    Public Const E_Allow_WD_GetDeviceInfo = &H1
    Public Const E_Allow_WD_GetTempTickle = &H2
    Public Const E_Allow_WD_SetPowerOnDlyTimes = &H4
    Public Const E_Allow_WD_GetPowerOnDlyTimes = &H8
    Public Const E_Allow_WD_SetWdogTimes = &H10
    Public Const E_Allow_WD_GetWdogTimes = &H20
    Public Const E_Allow_WD_GetAnalogDigitalIn = &H40
    Public Const E_Allow_WD_GetSetAuxRelay = &H80
    Public Const E_Allow_WD_EnableDisable = &H100
    Public Const E_Allow_WD_GetResetCount = &H200
    Public Const E_Allow_WD_GetSetNvTempOffset = &H400
    Public Const E_Allow_WD_SetBuzzer = &H800
    Public Const E_Allow_WD_GetBuzzer = &H1000
    Public Const E_Allow_WD_GetSetNvRelayPulse = &H2000
    Public Const E_Allow_WD_GetSetNvUsbUserCode = &H4000
    Public Const E_Allow_WD_EnableDisablePcReset = &H8000

#End Region

#End Region

#Region " API Dec's and commmon constant definitions "

    ''' <summary>
    ''' Declare without Ansi/Unicode/Auto uses Ansi marshalling. Integer is 32 bits on both sides,
    ''' and ByRef Integer passes a pointer that the DLL writes its result through.
    ''' </summary>
    Public Declare Function WD_Open Lib "WDog_Univrsl.dll" _
                   (ByRef pwdHandle As Integer) As Integer
    Public Declare Function WD_OpenEx Lib "WDog_Univrsl.dll" _
                   (ByRef pwdHandle As Integer, _
                    ByVal iType As Integer) As Integer

    Public Declare Function WD_ForceCom Lib "WDog_Univrsl.dll" _
                   (ByVal iCom As Integer) As Integer

    Public Declare Function WD_Close Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer) As Integer

    Public Declare Function WD_GetDllVersion Lib "WDog_Univrsl.dll" _
                   (ByRef pDllVersion As Integer) As Integer

    ''' <summary>
    ''' ByVal Byte() still passes a pointer to the array data, so the DLL fills these in place. No
    ''' length is passed, so both must be allocated beforehand; INFO_ERR_BUFF_MAXSIZE is the size
    ''' given for these buffers.
    ''' </summary>
    Public Declare Function WD_GetErrorInfoMsg Lib "WDog_Univrsl.dll" _
                   (ByVal ErrorMsg() As Byte, _
                    ByVal InfoMsg() As Byte) As Integer

    Public Declare Function WD_GetWDogType Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef iType As Integer) As Integer

    Public Declare Function WD_GetComPortNum Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef iCpn As Integer) As Integer

    Public Declare Function WD_GetDeviceInfo Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pStat As Integer, _
                    ByRef pDipSw As Integer, _
                    ByRef pVer As Integer, _
                    ByRef pTick As Integer, _
                    ByRef pDiag As Integer) As Integer

    Public Declare Function WD_GetTempTickle Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pTempw As Integer, _
                    ByRef pTempf As Integer, _
                    ByRef pTick As Integer) As Integer

    Public Declare Function WD_SetPowerOnDlyTimes Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iPod As Integer, _
                    ByVal iNvPod As Integer, _
                    ByVal iSetFlag As Integer, _
                    ByRef pResFlag As Integer) As Integer

    Public Declare Function WD_GetPowerOnDlyTimes Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pPod As Integer, _
                    ByRef pNvPod As Integer) As Integer

    Public Declare Function WD_SetWdogTimes Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iWdTime As Integer, _
                    ByVal iNvWdTime As Integer, _
                    ByVal iFlag As Integer) As Integer

    Public Declare Function WD_GetWdogTimes Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pWdTime As Integer, _
                    ByRef pNvWdTime As Integer, _
                    ByRef pHoldRegTime As Integer, _
                    ByRef pDipSwTime As Integer) As Integer

    Public Declare Function WD_GetResetCount Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByRef pRstCnt As Integer) As Integer

    Public Declare Function WD_GetSetNvTempOffset Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal iNvOffset As Integer, _
                    ByRef pCurOffset As Integer) As Integer

    Public Declare Function WD_GetSetNvLowTempOption Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pFlag As Integer, _
                    ByRef pLowTempTrip1 As Integer, _
                    ByRef pLowTempTrip2 As Integer, _
                    ByRef pLowTempHyster As Integer) As Integer

    Public Declare Function WD_EnableDisable Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlagSet As Integer) As Integer

    Public Declare Function WD_GetSetNvRelayPulse Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal iNvRelayPulse As Integer, _
                    ByRef pCurRelayPulse As Integer) As Integer

    Public Declare Function WD_SetBuzzer Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iBuzzTime As Integer, _
                    ByVal iNvBuzzTime As Integer, _
                    ByVal iFlags As Integer) As Integer

    Public Declare Function WD_GetBuzzer Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pFlag As Integer, _
                    ByRef pBuzzTime As Integer) As Integer

    ''' <summary>
    ''' pCurNvUserCode is filled through the array pointer, so both arrays must exist and be large
    ''' enough before the call.
    ''' </summary>
    Public Declare Function WD_GetSetNvUserCode Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal pNvUserCode() As Byte, _
                    ByVal pCurNvUserCode() As Byte) As Integer

    Public Declare Function WD_EnableDisablePcReset Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal iResetTime As Integer, _
                    ByRef pGetTime As Integer) As Integer

    Public Declare Function WD_GetSetAuxRelay Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iRelaySet As Integer, _
                    ByRef pRelayGet As Integer) As Integer

    Public Declare Function WD_GetSetRstToAuxRelay Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iRelaySet As Integer, _
                    ByRef pRelayGet As Integer) As Integer

    Public Declare Function WD_GetDigitalIn Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pExtCount As Integer, _
                    ByRef pDi As Integer, _
                    ByVal iFlag As Integer) As Integer

    Public Declare Function WD_GetAnalogIn Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByRef pAi As Integer) As Integer

    Public Declare Function WD_GetSetPciDigitalInOut Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iDigOut As Integer, _
                    ByRef pDigIn As Integer, _
                    ByVal iFlag As Integer) As Integer

    Public Declare Function WD_GetSetPciRelays Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iRelaySet As Integer, _
                    ByRef pRelayGet As Integer) As Integer

    Public Declare Function WD_GetSetPowerModule Lib "WDog_Univrsl.dll" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlagSet As Integer, _
                    ByRef iFlagGet As Integer) As Integer

    ''' <summary>
    ''' The library name is written ".DLL" from here on. Windows file names ignore case, so these
    ''' load the same library as the calls above.
    ''' </summary>
    Public Declare Function WD_SetIpAddresses Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal pIpAddress() As Byte, _
                    ByVal pSubMskAddress() As Byte, _
                    ByVal pGwAddress() As Byte, _
                    ByRef pUnUsed As Integer) As Integer

    ''' <summary>
    ''' The three address arrays are filled in place, so they must be allocated before the call.
    ''' </summary>
    Public Declare Function WD_GetIpAddresses Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal pIpAddress() As Byte, _
                    ByVal pSubMskAddress() As Byte, _
                    ByVal pGwAddress() As Byte, _
                    ByRef pUnUsed As Integer) As Integer

    Public Declare Function WD_GetSetNvUdpPortNum Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal iPort As Integer, _
                    ByRef pCurPort As Integer) As Integer

    ''' <summary>
    ''' pMacAddress is filled in place and must be allocated before the call.
    ''' </summary>
    Public Declare Function WD_GetMacAddress Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal pMacAddress() As Byte) As Integer

    Public Declare Function WD_ResetRebootEthernet Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer) As Integer

    Public Declare Function WD_GetSetUsbSuspendMode Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal iSuspTime As Integer, _
                    ByRef pCurFlag As Integer, _
                    ByRef pCurSuspTime As Integer) As Integer

    Public Declare Function WD_GetSetEtherAllowed Lib "WDog_Univrsl.DLL" _
                   (ByVal wdHandle As Integer, _
                    ByVal iFlag As Integer, _
                    ByVal pNvCmdAllow() As Byte, _
                    ByVal pNvCurCmdAllow() As Byte) As Integer

#End Region

End Module
