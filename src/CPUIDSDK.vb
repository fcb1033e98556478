Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Instance state is only MainPointer. The DLL imports and QueryInterface are Shared, so every
''' instance in a process calls into the same loaded library, while each instance keeps whatever
''' handle its own CreateInstance call stored.
''' </summary>
Public Class CPUIDSDK

    ''' <summary>
    ''' Values 0 to 2 have no name here. GraphicBusLinkParameters receives this type back through a
    ''' ByRef argument, so a native result other than 3 or 4 arrives as an unnamed enum value rather
    ''' than as an error.
    ''' </summary>
    Public Enum BusTypes
        [AGP] = 3
        [PCIE] = 4
    End Enum
    ''' <summary>
    ''' No method here takes CacheTypes directly. ProcessorCacheParameters accepts CacheType as a
    ''' plain Integer, so a caller converts, for example CInt(CacheTypes.Unified), which is 3.
    ''' </summary>
    Public Enum CacheTypes
        [Data] = 1
        [Instruction] = 2
        [Unified] = 3
        [Trace] = 4
    End Enum
    ''' <summary>
    ''' ConfigFlag values are bits that Init forwards unchanged as _config_flag, so callers combine
    ''' them with Or. Everything is &amp;HFFFF, bits 0 to 15, which covers Software (&amp;H2)
    ''' through Processor (&amp;H800) but neither CheckVM nor WakeupHDD. Everything Or CheckVM gives
    ''' &amp;H100FFFF.
    ''' </summary>
    Public Enum ConfigFlag
        Software = &H2
        [DMI] = &H4
        [PCI] = &H8
        [ACPI] = &H10
        [Chipset] = &H20
        [SMBUS] = &H40
        [SPD] = &H80
        [Storage] = &H100
        [Graphics] = &H200
        [Monitoring] = &H400
        [Processor] = &H800
        ''' <summary>
        ''' CheckVM and WakeupHDD are bits 24 and 25, above the 16-bit range of Everything, so they
        ''' are in the flag value only when ORed in explicitly.
        ''' </summary>
        [CheckVM] = &H1000000
        [WakeupHDD] = &H2000000
        [Everything] = &HFFFF
    End Enum
    ''' <summary>
    ''' The DDR kinds count up from 1. The GDDR kinds carry their number in the high nibble of the
    ''' low byte: GDDR3 is &amp;H30, GDDR4 &amp;H40 and GDDR5 &amp;H50. DisplayAdapterMemoryType
    ''' writes one of these back through a ByRef argument.
    ''' </summary>
    Public Enum DisplayMemoryType
        [DDR] = 1
        [DDR2] = 2
        [DDR3] = 3
        [GDDR3] = &H30
        [GDDR4] = &H40
        [GDDR5] = &H50
    End Enum
    ''' <summary>
    ''' DisplaySource selects what part of an adapter a clock or temperature call reads. The
    ''' wrappers pass it to native code as the _domain Integer: GPU = 1, Shader = 2, Memory = 3.
    ''' </summary>
    Public Enum DisplaySource
        [GPU] = 1
        Shader = 2
        [Memory] = 3
    End Enum
    ''' <summary>
    ''' EvaluationError and DriverError take 1 and 2 by auto-numbering, and the later codes jump to
    ''' 4 and 8. Every nonzero code is therefore a single bit. Init writes these codes into its
    ''' ByRef ErrorCode argument.
    ''' </summary>
    Public Enum ErrorCode
        [NoError] = 0
        [EvaluationError]
        [DriverError]
        [VMRunningError] = 4
        [LockedError] = &H8
    End Enum
    ''' <summary>
    ''' Evaluation2 takes 2 by auto-numbering. Init writes this code into its ByRef
    ''' ExtendedErrorCode argument.
    ''' </summary>
    Public Enum ExtendedErrorCode
        [Evaluation1] = 1
        [Evaluation2]
    End Enum
    ''' <summary>
    ''' The explicit assignments leave 10, 11 and 15 unnamed and restart auto-numbering after each
    ''' gap: SSE4_1 is 9, SSE4_2 12, SSE4A 13, SSE5 14, EM64T 16, NX 17 and VMX 18.
    ''' ProcessorInstructionSet probes every named value. A member added here is therefore listed
    ''' without other changes, but it falls into Case Else unless it gets its own case there.
    ''' </summary>
    Public Enum InstructionSet
        ISet_MMX = 1
        ISet_ExtendedMMX
        ISet_3DNow
        ISet_Extended3DNow
        ISet_SSE
        ISet_SSE2
        ISet_SSE3
        ISet_SSSE3
        ISet_SSE4_1
        ISet_SSE4_2 = 12
        ISet_SSE4A
        ISet_SSE5
        ISet_EM64T = 16
        ISet_NX
        ISet_VMX
    End Enum
    ''' <summary>
    ''' Mono through Quad auto-number to 1 through 4, so a defined value equals the channel count.
    ''' Undefined (0) is also what MemoryChannel returns when the entry point is missing.
    ''' </summary>
    Public Enum MemoryChannels
        [Undefined] = 0
        [Mono]
        [Dual]
        [Triple]
        [Quad]
    End Enum
    ''' <summary>
    ''' Auto-numbering gives SPM = 1 up to DDR3 = 9. MemoryType and SPDModuleType convert the native
    ''' Integer straight into this enum, so a native code above 9 comes through as an unnamed value.
    ''' </summary>
    Public Enum MemoryTypes
        [Undefined] = 0
        [SPM]
        [RD]
        [EDO]
        [FPM]
        [SD]
        [DDR]
        [DDR2]
        [DDR2FB]
        [DDR3]
    End Enum
    ''' <summary>
    ''' Every class from PCI (1) to PSU (4096) is a separate bit, so classes can be combined with Or
    ''' and tested with And. TYPE_MASK and COMPOSITE split the 32-bit value into one flag bit and
    ''' the class bits.
    ''' </summary>
    Public Enum MonitorClasses
        [Undefined] = 0
        [PCI] = 1
        [SMBUS] = 2
        [PROCESSOR] = 4
        [LPCIO] = 8
        [DRIVE] = 16
        [DISPLAY_ADAPTER] = 32
        [HID] = 64
        [BATTERY] = 128
        [EVBOT] = 256
        [NETWORK] = 512
        [MAINBOARD] = 1024
        [MEMORY_MODULE] = 2048
        [PSU] = 4096
        ''' <summary>
        ''' TYPE_MASK clears only the top bit. A class reported as COMPOSITE Or DRIVE is
        ''' &amp;H80000010, and &amp;H80000010 And TYPE_MASK is &amp;H10, which is DRIVE.
        ''' </summary>
        [TYPE_MASK] = &H7FFFFFFF
        ''' <summary>
        ''' &amp;H80000000 is the sign bit of the Integer that underlies the enum, so a value
        ''' carrying COMPOSITE is negative when read as a number.
        ''' </summary>
        [COMPOSITE] = &H80000000
    End Enum
    ''' <summary>
    ''' Each family value holds a manufacturer bit in the top byte and a family bit in the middle
    ''' bytes: &amp;H01 Intel, &amp;H02 AMD, &amp;H04 Cyrix, &amp;H08 Via, matching
    ''' ProcessorManufacturer. The low byte is 0 in every member except C6X86. ProcessorFamilyName
    ''' depends on this numeric layout, because it returns the largest family value that is not
    ''' above a processor ID.
    ''' </summary>
    Public Enum ProcessorFamily
        [I386] = &H1000100
        [I486] = &H1000200
        [P5] = &H1000400
        [P6] = &H1000800
        [Netburst] = &H1001000
        [Mobile] = &H1002000
        [Core] = &H1004000
        [Core2] = &H1008000
        [Atom] = &H1010000
        [Nehalem] = &H1020000
        [Itanium] = &H1100000
        [Itanium2] = &H1200000
        [SandyBridge] = &H1400000
        [AMD386] = &H2000100
        [AMD486] = &H2000200
        [K5] = &H2000400
        [K6] = &H2000800
        [K7] = &H2001000
        [K8] = &H2002000
        [K10] = &H2004000
        [C3] = &H8000800
        [C7] = &H8001000
        [Nano] = &H8002000
        ''' <summary>
        ''' C6X86 is &amp;H4000002, with a nonzero low byte unlike the other families.
        ''' ProcessorFamilyName still compares it numerically like every other member.
        ''' </summary>
        [C6X86] = &H4000002
    End Enum
    ''' <summary>
    ''' Each manufacturer is a single bit in the top byte of a processor ID.
    ''' ProcessorManufacturerName walks these members from largest to smallest and returns the first
    ''' one not above the ID, so Unknown (0) catches every positive ID below &amp;H1000000.
    ''' </summary>
    Public Enum ProcessorManufacturer
        [Unknown] = 0
        [Intel] = &H1000000
        [AMD] = &H2000000
        [Cyrix] = &H4000000
        [Via] = &H8000000
        [Transmeta] = &H10000000
    End Enum
    ''' <summary>
    ''' The masks select parts of an ID with And. Core2Quad &amp;H1008005 And Family
    ''' (&amp;HFFFFFF00) is &amp;H1008000, the Core2 family, and Core2Quad And Manufacturer
    ''' (&amp;HFF000000) is &amp;H1000000, Intel. Model (&amp;HFFFFFFFF) keeps every bit. All three
    ''' literals are above &amp;H7FFFFFFF and so are negative as Integer, which does not change what
    ''' And produces.
    ''' </summary>
    Public Enum ProcessorMask
        [Manufacturer] = &HFF000000
        [Family] = &HFFFFFF00
        [Model] = &HFFFFFFFF
    End Enum
    ''' <summary>
    ''' Each model value is its family value plus a small ordinal in the low byte. Pentium3
    ''' &amp;H1000806 is family P6 (&amp;H1000800) plus 6. ProcessorModelName looks an ID up here by
    ''' exact value, so only an ID that has a member of its own gets a name.
    ''' </summary>
    Public Enum ProcessorModel
        [Pentium] = &H1000401
        [PentiumMMX] = &H1000402
        [PentiumPro] = &H1000801
        [Pentium2] = &H1000802
        [Pentium2M] = &H1000803
        [CeleronP2] = &H1000804
        [XeonP2] = &H1000805
        [Pentium3] = &H1000806
        [Pentium3M] = &H1000807
        [Pentium3S] = &H1000808
        [CeleronP3] = &H1000809
        [XeonP3] = &H100080A
        [Pentium4] = &H1001001
        [Pentium4M] = &H1001002
        [Pentium4HT] = &H1001003
        [Pentium4EE] = &H1001004
        [CeleronP4] = &H1001005
        [CeleronD] = &H1001006
        [XeonP4] = &H1001007
        [PentiumD] = &H1001008
        [PentiumXE] = &H1001009
        [PentiumM] = &H1002001
        [CeleronM] = &H1002002
        [CoreSolo] = &H1004001
        [CoreDuo] = &H1004002
        [CoreCeleronM] = &H1004003
        [CoreCeleron] = &H1004004
        [Core2Duo] = &H1008001
        [Core2EE] = &H1008002
        [Core2Xeon] = &H1008003
        [Core2Celeron] = &H1008004
        [Core2Quad] = &H1008005
        [Core2Pentium] = &H1008006
        [Core2CeleronDC] = &H1008007
        [Core2Solo] = &H1008008
        [Atom] = &H1010001
        [NehalemCorei7] = &H1020001
        [NehalemCorei7EE] = &H1020002
        [NehalemCorei7Xeon] = &H1020003
        [NehalemCorei3] = &H1020004
        [NehalemCorei5] = &H1020005
        [NehalemCorei9] = &H1020006
        [NehalemCoreiPentium] = &H1020007
        [NehalemCoreiCeleron] = &H1020008
        [SandyCorei7] = &H1400001
        [SandyCorei7EE] = &H1400002
        [SandyCorei7Xeon] = &H1400003
        [SandyCorei3] = &H1400004
        [SandyCorei5] = &H1400005
        ''' <summary>
        ''' SandyCoreiPentium jumps to ordinal 7 with no member at 6, so ordinals need not be
        ''' contiguous. Lookups here go by value only, so the gap does not matter to them.
        ''' </summary>
        [SandyCoreiPentium] = &H1400007
        [SandyCoreiCeleron] = &H1400008
        [K5] = &H2000401
        [K5Geode] = &H2000402
        [K6] = &H2000801
        [K6II] = &H2000802
        [K6III] = &H2000803
        [Athlon] = &H2001001
        [AthlonXP] = &H2001002
        [AthlonMP] = &H2001003
        [Duron] = &H2001004
        [SempronK7] = &H2001005
        [SempronMK7] = &H2001006
        [Athlon64] = &H2002001
        [Athlon64M] = &H2002002
        [Athlon64FX] = &H2002003
        [Opteron] = &H2002004
        [Turion64] = &H2002005
        [SempronK8] = &H2002006
        [SempronMK8] = &H2002007
        [Athlon64X2] = &H2002008
        [Turion64X2] = &H2002009
        [AthlonNeo] = &H200200A
        [Phenom] = &H2004001
        [PhenomX3] = &H2004002
        [PhenomFX] = &H2004003
        [OpteronK10] = &H2004004
        [Turion64K10] = &H2004005
        [Turion64Ultra] = &H2004006
        [Athlon64K10] = &H2004007
        [SempronK10] = &H2004008
        ''' <summary>
        ''' AthlonIIX2 to AthlonIIX4 (&amp;H200400B to &amp;H200400D) are declared before PhenomII
        ''' (&amp;H2004009). Declaration order does not matter, because GetName matches by value and
        ''' GetValues sorts by value.
        ''' </summary>
        [AthlonIIX2] = &H200400B
        [AthlonIIX3] = &H200400C
        [AthlonIIX4] = &H200400D
        [PhenomII] = &H2004009
        [PhenomIIX2] = &H200400A
        [PhenomIIX3] = &H200400E
        [PhenomIIX4] = &H200400F
        [PhenomIIX5] = &H2004010
        [C3] = &H8000801
        [C7] = &H8001001
        [C7M] = &H8001002
        [Eden] = &H8001003
    End Enum
    ''' <summary>
    ''' Each sensor class is a single bit from &amp;H100 to &amp;H80000, so the low byte is always
    ''' clear. The sensor wrappers pass the class to native code as _sensor_class, and SensorTypes
    ''' embeds the same bits.
    ''' </summary>
    Public Enum SensorClasses
        [Voltage] = &H100
        [Temperature] = &H200
        [Fan] = &H400
        [Current] = &H800
        [Power] = &H1000
        [FanPWM] = &H2000
        [PumpPWM] = &H4000
        [WaterLevel] = &H8000
        [Position] = &H10000
        [Capacity] = &H20000
        [CaseOpen] = &H40000
        [Level] = &H80000
    End Enum
    Public Enum SensorMode
        [Auto] = 1
        [Manual] = 2
    End Enum
    ''' <summary>
    ''' Each sensor type carries its SensorClasses value in the low bits and an ordinal in the top
    ''' byte. VoltageVCore &amp;H1000100 holds Voltage (&amp;H100), TemperatureCPU &amp;H1000200
    ''' holds Temperature (&amp;H200), and FanCPU &amp;H1000400 holds Fan (&amp;H400).
    ''' </summary>
    Public Enum SensorTypes
        [VoltageVCore] = &H1000100
        [Voltage33V] = &H2000100
        [VoltageP5V] = &H3000100
        [VoltageP12V] = &H4000100
        [VoltageM5V] = &H5000100
        [VoltageM12V] = &H6000100
        [Voltage5VSB] = &H7000100
        [VoltageDRAM] = &H8000100
        [TemperatureCPU] = &H1000200
        [FanCPU] = &H1000400
    End Enum
    ''' <summary>
    ''' 0 is the failure value of every Integer wrapper, so a real native reading of 0 and a missing
    ''' entry point look the same to callers. The integral IsDefined overloads test for exactly this
    ''' value.
    ''' </summary>
    Public Const UndefinedInteger = 0
    ''' <summary>
    ''' This is the fallback of the Single wrappers. Both IsDefined(Single) and IsDefined(Double)
    ''' compare against it.
    ''' </summary>
    Public Const UndefinedSingle As Single = 0.0F
    ''' <summary>
    ''' String wrappers return this when the entry point is missing or an exception is caught. A
    ''' native null pointer comes back as Nothing from Marshal.PtrToStringAnsi instead, so callers
    ''' can see either.
    ''' </summary>
    Public Const UndefinedString = ""
    ''' <summary>
    ''' Native instance handle. Only CreateInstance sets it, and every other native call passes it
    ''' as its first argument (objptr). It starts as IntPtr.Zero, so a wrapper called before
    ''' CreateInstance hands the library a zero handle.
    ''' </summary>
    Private MainPointer As IntPtr = Nothing

    ''' <summary>
    ''' Only exactly 0.0 counts as undefined. NaN is not equal to 0, so IsDefined(Single.NaN)
    ''' returns True. -0.0 equals 0.0, so it returns False.
    ''' </summary>
    Public Function IsDefined(ByVal Value As Single) As Boolean

        If Value = CPUIDSDK.UndefinedSingle Then
            Return False

        End If

        Return True
    End Function
    ''' <summary>
    ''' UndefinedSingle widens to Double 0.0 for the comparison, so the result matches the Single
    ''' overload. ProcessorVoltageID, the only wrapper that returns Double, is the one this overload
    ''' fits.
    ''' </summary>
    Public Function IsDefined(ByVal Value As Double) As Boolean

        If Value = CPUIDSDK.UndefinedSingle Then
            Return False

        End If

        Return True
    End Function
    ''' <summary>
    ''' The integral overloads compare against UndefinedInteger (0), converted to each parameter
    ''' type. So 0 is undefined and every other value, negatives included, is defined.
    ''' </summary>
    Public Function IsDefined(ByVal Value As Integer) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    Public Function IsDefined(ByVal Value As UInteger) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    Public Function IsDefined(ByVal Value As Short) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    Public Function IsDefined(ByVal Value As UShort) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    Public Function IsDefined(ByVal Value As SByte) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    Public Function IsDefined(ByVal Value As Byte) As Boolean

        If Value = CPUIDSDK.UndefinedInteger Then
            Return False

        End If

        Return True
    End Function
    ''' <summary>
    ''' Entry points into the 32-bit and 64-bit library builds. P/Invoke loads the DLL on the first
    ''' call, so only the build that matches the process bitness has to be present.
    ''' </summary>
    <DllImport("HWMBlackBoxX86.dll", EntryPoint:="QueryInterface", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function QueryInterfaceX86(ByVal Code As Integer) As IntPtr


    End Function
    ''' <summary>
    ''' Both imports bind to the same exported name, QueryInterface, through EntryPoint. Their
    ''' managed names differ only so that both declarations can sit in one class.
    ''' </summary>
    <DllImport("HWMBlackBoxX64.dll", EntryPoint:="QueryInterface", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function QueryInterfaceX64(ByVal Code As Integer) As IntPtr


    End Function
    ''' <summary>
    ''' Returns the native function pointer registered under Code, or IntPtr.Zero when the library
    ''' has none, and every wrapper treats zero as unavailable. It has no Try of its own. A
    ''' DllNotFoundException raised by the first import call therefore reaches the calling wrapper,
    ''' whose Catch turns it into that wrapper's fallback.
    ''' </summary>
    Protected Shared Function QueryInterface(ByVal Code As Integer) As IntPtr


        ' Marshal.SizeOf(IntPtr.Zero) is 8 in a 64-bit process and 4 in a 32-bit one. This test
        ' picks the library build that can load into the current process.
        If Marshal.SizeOf(IntPtr.Zero) = 8 Then

            Return CPUIDSDK.QueryInterfaceX64(Code)

        End If

        Return CPUIDSDK.QueryInterfaceX86(Code)
    End Function
    ''' <summary>
    ''' Asks the library for its factory function and stores the handle it returns in MainPointer.
    ''' This has to run before Init and before every query. If the entry point is missing or an
    ''' exception is caught, MainPointer keeps its previous value and nothing is reported to the
    ''' caller.
    ''' </summary>
    Public Sub CreateInstance()

        Try

            ' The argument is a fixed code that the native QueryInterface maps to one function.
            ' Each wrapper in this class uses its own code, and nothing is cached: every call asks
            ' again and builds a new delegate.
            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1100241303)

            If pointer <> IntPtr.Zero Then

                ' GetDelegateForFunctionPointer wraps the raw pointer in a delegate type declared
                ' at the end of the class. That delegate's parameter list has to match the native
                ' signature, because the marshaler cannot verify a raw pointer against it.
                Dim CreateInstance As CPUIDSDK_fp_CreateInstance = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_CreateInstance)), CPUIDSDK_fp_CreateInstance)

                ' Each successful call replaces MainPointer with the newly returned handle.
                Me.MainPointer = CreateInstance.Invoke()

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hands MainPointer to the native destroy function. The field is not cleared afterwards, so
    ''' later wrapper calls still pass the same handle value.
    ''' </summary>
    Public Sub DestroyInstance()

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(335700289)

            If pointer <> IntPtr.Zero Then

                Dim DestroyInstance As CPUIDSDK_fp_DestroyInstance = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_DestroyInstance)), CPUIDSDK_fp_DestroyInstance)

                DestroyInstance.Invoke(Me.MainPointer)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Initialises the native instance with the caller's Path, the file name of the build loaded in
    ''' this process, and the ConfigFlag bits. It returns True only when native code returns exactly
    ''' 1. ErrorCode and ExtendedErrorCode go to native code ByRef, so it can write codes into them.
    ''' They keep the caller's values when the entry point is missing or an exception is caught.
    ''' </summary>
    Public Function Init(ByVal Path As String, ByVal ConfigFlag As CPUIDSDK.ConfigFlag, ByRef ErrorCode As Integer, ByRef ExtendedErrorCode As Integer) As Boolean

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1715953734)

            If pointer <> IntPtr.Zero Then

                Dim InitSdk As CPUIDSDK_fp_Init = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_Init)), CPUIDSDK_fp_Init)

                ' Uses the same bitness test as QueryInterface, so the file name sent to native
                ' code names the build that was actually loaded: HWMBlackBoxX64.dll in a 64-bit
                ' process, HWMBlackBoxX86.dll otherwise.
                If (Marshal.SizeOf(IntPtr.Zero) = 8) Then

                    ' Any native return other than 1, including 0 or a negative value, is reported
                    ' as False. Any detail comes only through ErrorCode and ExtendedErrorCode.
                    If (InitSdk.Invoke(Me.MainPointer, Path, "HWMBlackBoxX64.dll", ConfigFlag, ErrorCode, ExtendedErrorCode) = 1) Then

                        Return True

                    End If

                    Return False

                End If


                If (InitSdk.Invoke(Me.MainPointer, Path, "HWMBlackBoxX86.dll", ConfigFlag, ErrorCode, ExtendedErrorCode) = 1) Then

                    Return True

                End If

                Return False

            End If

            ' This is reached when the library has no Init entry point. ErrorCode and
            ' ExtendedErrorCode stay as the caller passed them.
            Return False

        Catch ex As Exception

            ' A DLL that cannot be loaded surfaces here as an exception from QueryInterface. So
            ' False can also mean that the library never loaded at all.
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Passes MainPointer to the native Close function. Failures are swallowed, so the caller
    ''' cannot tell whether the call ran. MainPointer is not cleared, so DestroyInstance still
    ''' receives the same handle afterwards.
    ''' </summary>
    Public Sub Close()

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1988511781)

            If pointer <> IntPtr.Zero Then

                Dim Close As CPUIDSDK_fp_Close = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_Close)), CPUIDSDK_fp_Close)

                Close.Invoke(Me.MainPointer)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Passes only MainPointer and gets nothing back. Any effect shows up only in what later query
    ''' calls return from the native instance.
    ''' </summary>
    Public Sub RefreshInformation()

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2094004685)

            If pointer <> IntPtr.Zero Then

                Dim RefreshInformation As CPUIDSDK_fp_RefreshInformation = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_RefreshInformation)), CPUIDSDK_fp_RefreshInformation)

                RefreshInformation.Invoke(Me.MainPointer)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Version is ByRef and goes straight to native code. When the entry point is missing or an
    ''' exception is caught, it keeps whatever the caller put in, so a caller can preset a sentinel
    ''' to detect that case.
    ''' </summary>
    Public Sub DllVersion(ByRef Version As Integer)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1133549939)

            If pointer <> IntPtr.Zero Then

                Dim GetDllVersion As CPUIDSDK_fp_GetDllVersion = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDllVersion)), CPUIDSDK_fp_GetDllVersion)

                GetDllVersion.Invoke(Me.MainPointer, Version)

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the native processor count. The result is 0 both on failure and when native code
    ''' itself reports 0, and the two cases cannot be told apart.
    ''' </summary>
    Public Function ProcessorCount() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1947362951)

            If pointer <> IntPtr.Zero Then

                Dim GetNbProcessors As CPUIDSDK_fp_GetNbProcessors = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNbProcessors)), CPUIDSDK_fp_GetNbProcessors)

                Return GetNbProcessors.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Names a processor's family by a floor lookup, not an exact match: it returns the name of the
    ''' largest ProcessorFamily value that is not greater than the ID. IDs of 0 or below, and any
    ''' caught exception, give the empty UndefinedString.
    ''' </summary>
    Public Function ProcessorFamilyName(ByVal ProcessorIndex As Integer) As String

        Try

            ' ProcessorID makes its own native call and returns 0 on any failure, and the next
            ' test turns that 0 into UndefinedString.
            Dim ProcessorID As Integer = Me.ProcessorID(ProcessorIndex)

            If ProcessorID > 0 Then

                ' Enum.GetValues sorts by unsigned magnitude. Every ProcessorFamily value is
                ' positive, so this is plain ascending order, from I386 (&H1000100) to Nano
                ' (&H8002000).
                Dim ProcessorFamilies() As CPUIDSDK.ProcessorFamily = [Enum].GetValues(GetType(CPUIDSDK.ProcessorFamily))
                ' After reversing, the order is descending, so the first family not above the ID
                ' is the nearest one at or below it.
                Array.Reverse(ProcessorFamilies)

                For Each ProcessorFamily As CPUIDSDK.ProcessorFamily In ProcessorFamilies

                    ' Worked example: Core2Quad &H1008005 passes over Nano, C7, C3, C6X86, every
                    ' AMD value, SandyBridge, Itanium2, Itanium, Nehalem and Atom. It then reaches
                    ' Core2 &H1008000, which is not above it, and the method returns "Core2".
                    ' Pentium3 &H1000806 returns "P6" the same way.
                    If ProcessorID >= ProcessorFamily Then

                        Return [Enum].GetName(GetType(CPUIDSDK.ProcessorFamily), ProcessorFamily)

                    End If
                Next
            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Core count for the processor at ProcessorIndex. The index is not range-checked here; native
    ''' code receives it as given and the result is returned unchanged, or 0 on failure.
    ''' </summary>
    Public Function ProcessorCoreCount(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1879212151)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCoreCount As CPUIDSDK_fp_GetProcessorCoreCount = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCoreCount)), CPUIDSDK_fp_GetProcessorCoreCount)

                Return GetProcessorCoreCount.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Same shape as ProcessorCoreCount but with its own native entry point. It returns 0 on
    ''' failure, and IsDefined(Integer) reports that as undefined.
    ''' </summary>
    Public Function ProcessorThreadCount(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(907580488)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorThreadCount As CPUIDSDK_fp_GetProcessorThreadCount = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorThreadCount)), CPUIDSDK_fp_GetProcessorThreadCount)

                Return GetProcessorThreadCount.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Sends the processor index and then the core index, in the order the delegate declares. It
    ''' returns 0 on failure.
    ''' </summary>
    Public Function ProcessorCoreThreadCount(ByVal ProcessorIndex As Integer, ByVal CoreIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1669943385)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCoreThreadCount As CPUIDSDK_fp_GetProcessorCoreThreadCount = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCoreThreadCount)), CPUIDSDK_fp_GetProcessorCoreThreadCount)

                Return GetProcessorCoreThreadCount.Invoke(Me.MainPointer, ProcessorIndex, CoreIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Three indexes go to native code in processor, core, thread order, matching the delegate. A
    ''' real result of 0 cannot be told apart from the 0 returned on failure.
    ''' </summary>
    Public Function ProcessorThreadAPICID(ByVal ProcessorIndex As Integer, ByVal CoreIndex As Integer, ByVal ThreadIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(92297075)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorThreadAPICID As CPUIDSDK_fp_GetProcessorThreadAPICID = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorThreadAPICID)), CPUIDSDK_fp_GetProcessorThreadAPICID)

                Return GetProcessorThreadAPICID.Invoke(Me.MainPointer, ProcessorIndex, CoreIndex, ThreadIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Native code returns a pointer to an ANSI string, and Marshal.PtrToStringAnsi copies it into
    ''' a new managed String, so the result does not depend on the native buffer once this returns.
    ''' A zero pointer yields Nothing, while a missing entry point or a caught exception yields the
    ''' empty UndefinedString.
    ''' </summary>
    Public Function ProcessorName(ByVal ProcessorIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(540083825)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorName As CPUIDSDK_fp_GetProcessorName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorName)), CPUIDSDK_fp_GetProcessorName)

                Dim ProcessorNamePointer As IntPtr = GetProcessorName.Invoke(Me.MainPointer, ProcessorIndex)

                Return Marshal.PtrToStringAnsi(ProcessorNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Uses the same pointer-to-string copy as ProcessorName, keyed by ProcessorIndex, with its own
    ''' native entry point.
    ''' </summary>
    Public Function ProcessorCodeName(ByVal ProcessorIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1233289301)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCodeName As CPUIDSDK_fp_GetProcessorCodeName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCodeName)), CPUIDSDK_fp_GetProcessorCodeName)

                Dim ProcessorCodeNamePointer As IntPtr = GetProcessorCodeName.Invoke(Me.MainPointer, ProcessorIndex)

                Return Marshal.PtrToStringAnsi(ProcessorCodeNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' String result copied from a native ANSI pointer. It is Nothing for a null pointer and ""
    ''' when the entry point is missing.
    ''' </summary>
    Public Function ProcessorSpecification(ByVal ProcessorIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1078344065)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorSpecification As CPUIDSDK_fp_GetProcessorSpecification = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorSpecification)), CPUIDSDK_fp_GetProcessorSpecification)

                Dim ProcessorSpecificationPointer As IntPtr = GetProcessorSpecification.Invoke(Me.MainPointer, ProcessorIndex)

                Return Marshal.PtrToStringAnsi(ProcessorSpecificationPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Same string pattern as ProcessorName; the processor index is forwarded unchecked.
    ''' </summary>
    Public Function ProcessorPackage(ByVal ProcessorIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(20190228)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorPackage As CPUIDSDK_fp_GetProcessorPackage = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorPackage)), CPUIDSDK_fp_GetProcessorPackage)

                Dim ProcessorPackagePointer As IntPtr = GetProcessorPackage.Invoke(Me.MainPointer, ProcessorIndex)

                Return Marshal.PtrToStringAnsi(ProcessorPackagePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Returns the stepping as native text rather than a number, so it passes through
    ''' PtrToStringAnsi like the other string getters.
    ''' </summary>
    Public Function ProcessorStepping(ByVal ProcessorIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(672471177)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorStepping As CPUIDSDK_fp_GetProcessorStepping = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorStepping)), CPUIDSDK_fp_GetProcessorStepping)

                Dim ProcessorSteppingPointer As IntPtr = GetProcessorStepping.Invoke(Me.MainPointer, ProcessorIndex)

                Return Marshal.PtrToStringAnsi(ProcessorSteppingPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Single result straight from native code. It is 0.0 on failure, which IsDefined(Single) reads
    ''' as undefined.
    ''' </summary>
    Public Function ProcessorManufacturingProcess(ByVal ProcessorIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(597129509)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorManufacturingProcess As CPUIDSDK_fp_GetProcessorManufacturingProcess = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorManufacturingProcess)), CPUIDSDK_fp_GetProcessorManufacturingProcess)

                Return GetProcessorManufacturingProcess.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' True only when the native call returns exactly 1. Available stays 0 when the entry
    ''' point is missing, which reads as not available.
    ''' </summary>
    Public Function ProcessorInstructionSetAvailable(ByVal ProcessorIndex As Integer, ByVal Instruction As CPUIDSDK.InstructionSet) As Boolean

        Try

            Dim Available As Integer

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2125133519)

            If pointer <> IntPtr.Zero Then

                Dim IsProcessorInstructionSetAvailable As CPUIDSDK_fp_IsProcessorInstructionSetAvailable = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_IsProcessorInstructionSetAvailable)), CPUIDSDK_fp_IsProcessorInstructionSetAvailable)

                Available = IsProcessorInstructionSetAvailable.Invoke(Me.MainPointer, ProcessorIndex, Instruction)

            End If

            If (Available = 1) Then

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Per-core clock. ProcessorIndex and then CoreIndex go to native code unchanged.
    ''' ProcessorStockClockFrequency, by contrast, works per processor and returns Integer rather
    ''' than Single.
    ''' </summary>
    Public Function ProcessorCoreClockFrequency(ByVal ProcessorIndex As Integer, ByVal CoreIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(54994264)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCoreClockFrequency As CPUIDSDK_fp_GetProcessorCoreClockFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCoreClockFrequency)), CPUIDSDK_fp_GetProcessorCoreClockFrequency)

                Return GetProcessorCoreClockFrequency.Invoke(Me.MainPointer, ProcessorIndex, CoreIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Per-core multiplier as a Single, so fractional values pass through. It returns 0.0 on
    ''' failure.
    ''' </summary>
    Public Function ProcessorCoreClockMultiplier(ByVal ProcessorIndex As Integer, ByVal CoreIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(310387329)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCoreClockMultiplier As CPUIDSDK_fp_GetProcessorCoreClockMultiplier = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCoreClockMultiplier)), CPUIDSDK_fp_GetProcessorCoreClockMultiplier)

                Return GetProcessorCoreClockMultiplier.Invoke(Me.MainPointer, ProcessorIndex, CoreIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Per-core temperature. A reading of exactly 0.0 looks the same as the failure value to
    ''' IsDefined.
    ''' </summary>
    Public Function ProcessorCoreTemperature(ByVal ProcessorIndex As Integer, ByVal CoreIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(542508580)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCoreTemperature As CPUIDSDK_fp_GetProcessorCoreTemperature = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCoreTemperature)), CPUIDSDK_fp_GetProcessorCoreTemperature)

                Return GetProcessorCoreTemperature.Invoke(Me.MainPointer, ProcessorIndex, CoreIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Takes no processor index, unlike ProcessorRatedBusFrequency and ProcessorStockBusFrequency,
    ''' so it returns one value for the whole native instance.
    ''' </summary>
    Public Function ProcessorBusFrequency() As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(159716201)

            If pointer <> IntPtr.Zero Then

                Dim GetBusFrequency As CPUIDSDK_fp_GetBusFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetBusFrequency)), CPUIDSDK_fp_GetBusFrequency)

                Return GetBusFrequency.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Rated bus frequency per processor, as a Single. ProcessorStockBusFrequency returns Integer
    ''' from a separate native entry point.
    ''' </summary>
    Public Function ProcessorRatedBusFrequency(ByVal ProcessorIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(859246720)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorRatedBusFrequency As CPUIDSDK_fp_GetProcessorRatedBusFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorRatedBusFrequency)), CPUIDSDK_fp_GetProcessorRatedBusFrequency)

                Return GetProcessorRatedBusFrequency.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Highest cache level native code reports for one processor. A caller can use it to choose the
    ''' CacheLevel values passed to ProcessorCacheParameters. It returns 0 on failure.
    ''' </summary>
    Public Function ProcessorMaxCacheLevel(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(286282793)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorMaxCacheLevel As CPUIDSDK_fp_GetProcessorMaxCacheLevel = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorMaxCacheLevel)), CPUIDSDK_fp_GetProcessorMaxCacheLevel)

                Return GetProcessorMaxCacheLevel.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Both results come back through the ByRef CacheCount and CacheSize arguments. With no entry
    ''' point, or when an exception is caught, they keep the caller's values. CacheType is a plain
    ''' Integer, so pass a converted CacheTypes value, for example 3 for Unified.
    ''' </summary>
    Public Sub ProcessorCacheParameters(ByVal ProcessorIndex As Integer, ByVal CacheLevel As Integer, ByVal CacheType As Integer, ByRef CacheCount As Integer, ByRef CacheSize As Integer)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(875829538)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorCacheParameters As CPUIDSDK_fp_GetProcessorCacheParameters = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorCacheParameters)), CPUIDSDK_fp_GetProcessorCacheParameters)

                GetProcessorCacheParameters.Invoke(Me.MainPointer, ProcessorIndex, CacheLevel, CacheType, CacheCount, CacheSize)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the packed ID that ProcessorFamilyName, ProcessorManufacturerName and
    ''' ProcessorModelName decode. On failure it returns 0: the first two then give "", and
    ''' ProcessorModelName gives Nothing because no ProcessorModel member equals 0.
    ''' </summary>
    Public Function ProcessorID(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(285308528)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorID As CPUIDSDK_fp_GetProcessorID = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorID)), CPUIDSDK_fp_GetProcessorID)

                Return GetProcessorID.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' The native function returns Single, which widens to Double here. The fallback
    ''' UndefinedInteger converts to 0.0, so IsDefined(Double) reports failure.
    ''' </summary>
    Public Function ProcessorVoltageID(ByVal ProcessorIndex As Integer) As Double

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(305665079)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorVoltageID As CPUIDSDK_fp_GetProcessorVoltageID = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorVoltageID)), CPUIDSDK_fp_GetProcessorVoltageID)

                Return GetProcessorVoltageID.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' The native Integer is converted directly to MemoryTypes. The result is Undefined (0) when
    ''' the entry point is missing or an exception is caught.
    ''' </summary>
    Public Function MemoryType() As CPUIDSDK.MemoryTypes

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(691283728)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryType As CPUIDSDK_fp_GetMemoryType = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryType)), CPUIDSDK_fp_GetMemoryType)

                Return GetMemoryType.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.MemoryTypes.Undefined

        Catch ex As Exception

            Return CPUIDSDK.MemoryTypes.Undefined

        End Try
    End Function
    ''' <summary>
    ''' Memory size as a single Integer from native code, or 0 on failure.
    ''' </summary>
    Public Function MemorySize() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1645282181)

            If pointer <> IntPtr.Zero Then

                Dim GetMemorySize As CPUIDSDK_fp_GetMemorySize = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemorySize)), CPUIDSDK_fp_GetMemorySize)

                Return GetMemorySize.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Memory clock as a Single, or 0.0 on failure.
    ''' </summary>
    Public Function MemoryClockFrequency() As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1878914924)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryClockFrequency As CPUIDSDK_fp_GetMemoryClockFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryClockFrequency)), CPUIDSDK_fp_GetMemoryClockFrequency)

                Return GetMemoryClockFrequency.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Declared Friend, so only code in the same assembly can call it. The native count converts
    ''' straight to MemoryChannels, so 2 reads as Dual. It returns Undefined on failure.
    ''' </summary>
    Friend Function MemoryChannel() As CPUIDSDK.MemoryChannels

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2059172462)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryNumberOfChannels As CPUIDSDK_fp_GetMemoryNumberOfChannels = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryNumberOfChannels)), CPUIDSDK_fp_GetMemoryNumberOfChannels)

                Return GetMemoryNumberOfChannels.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.MemoryChannels.Undefined

        Catch ex As Exception

            Return CPUIDSDK.MemoryChannels.Undefined

        End Try
    End Function
    ''' <summary>
    ''' Declared Single, so fractional latencies pass through. The fallback UndefinedInteger
    ''' converts to 0.0.
    ''' </summary>
    Public Function MemoryCASLatency() As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2080087722)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryCASLatency As CPUIDSDK_fp_GetMemoryCASLatency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryCASLatency)), CPUIDSDK_fp_GetMemoryCASLatency)

                Return GetMemoryCASLatency.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer timing from native code, 0 on failure. It uses the same handle-only call shape as
    ''' the other memory timing getters.
    ''' </summary>
    Public Function MemoryRAStoCASDelay() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(2031683107)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryRAStoCASDelay As CPUIDSDK_fp_GetMemoryRAStoCASDelay = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryRAStoCASDelay)), CPUIDSDK_fp_GetMemoryRAStoCASDelay)

                Return GetMemoryRAStoCASDelay.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Handle-only native call returning an Integer, 0 on failure.
    ''' </summary>
    Public Function MemoryRASPrecharge() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(961763409)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryRASPrecharge As CPUIDSDK_fp_GetMemoryRASPrecharge = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryRASPrecharge)), CPUIDSDK_fp_GetMemoryRASPrecharge)

                Return GetMemoryRASPrecharge.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer timing from its own native entry point, 0 on failure.
    ''' </summary>
    Public Function MemoryTRAS() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1898518920)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryTRAS As CPUIDSDK_fp_GetMemoryTRAS = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryTRAS)), CPUIDSDK_fp_GetMemoryTRAS)

                Return GetMemoryTRAS.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer timing, 0 on failure. SPDModuleMinTRC reads a value with a similar name per module,
    ''' as a Single.
    ''' </summary>
    Public Function MemoryTRC() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1426196611)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryTRC As CPUIDSDK_fp_GetMemoryTRC = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryTRC)), CPUIDSDK_fp_GetMemoryTRC)

                Return GetMemoryTRC.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer result from native code, 0 on failure. No conversion is applied.
    ''' </summary>
    Public Function MemoryCommandRate() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(2015986326)

            If pointer <> IntPtr.Zero Then

                Dim GetMemoryCommandRate As CPUIDSDK_fp_GetMemoryCommandRate = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemoryCommandRate)), CPUIDSDK_fp_GetMemoryCommandRate)

                Return GetMemoryCommandRate.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' String getter with no index. The native ANSI pointer is copied to a managed String as in
    ''' ProcessorName.
    ''' </summary>
    Public Function NorthBridgeVendor() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(272713730)

            If pointer <> IntPtr.Zero Then

                Dim GetNorthBridgeVendor As CPUIDSDK_fp_GetNorthBridgeVendor = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNorthBridgeVendor)), CPUIDSDK_fp_GetNorthBridgeVendor)

                Dim NorthBridgeVendorPointer As IntPtr = GetNorthBridgeVendor.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(NorthBridgeVendorPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Same pattern as NorthBridgeVendor; Nothing for a null native pointer, "" when the entry
    ''' point is missing.
    ''' </summary>
    Public Function NorthBridgeModel() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(124938277)

            If pointer <> IntPtr.Zero Then

                Dim GetNorthBridgeModel As CPUIDSDK_fp_GetNorthBridgeModel = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNorthBridgeModel)), CPUIDSDK_fp_GetNorthBridgeModel)

                Dim NorthBridgeModelPointer As IntPtr = GetNorthBridgeModel.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(NorthBridgeModelPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Returns the revision as text copied from a native ANSI pointer.
    ''' </summary>
    Public Function NorthBridgeRevision() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1360216407)

            If pointer <> IntPtr.Zero Then

                Dim GetNorthBridgeRevision As CPUIDSDK_fp_GetNorthBridgeRevision = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNorthBridgeRevision)), CPUIDSDK_fp_GetNorthBridgeRevision)

                Dim NorthBridgeRevisionPointer As IntPtr = GetNorthBridgeRevision.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(NorthBridgeRevisionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Same handle-only string pattern as NorthBridgeVendor, with its own native entry point.
    ''' </summary>
    Public Function SouthBridgeVendor() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(286732917)

            If pointer <> IntPtr.Zero Then

                Dim GetSouthBridgeVendor As CPUIDSDK_fp_GetSouthBridgeVendor = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSouthBridgeVendor)), CPUIDSDK_fp_GetSouthBridgeVendor)

                Dim SouthBridgeVendorPointer As IntPtr = GetSouthBridgeVendor.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SouthBridgeVendorPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Copied from a native ANSI pointer; "" on failure.
    ''' </summary>
    Public Function SouthBridgeModel() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2046810327)

            If pointer <> IntPtr.Zero Then

                Dim GetSouthBridgeModel As CPUIDSDK_fp_GetSouthBridgeModel = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSouthBridgeModel)), CPUIDSDK_fp_GetSouthBridgeModel)

                Dim SouthBridgeModelPointer As IntPtr = GetSouthBridgeModel.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SouthBridgeModelPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Text from native code, copied with PtrToStringAnsi.
    ''' </summary>
    Public Function SouthBridgeRevision() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(890849625)

            If pointer <> IntPtr.Zero Then

                Dim GetSouthBridgeRevision As CPUIDSDK_fp_GetSouthBridgeRevision = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSouthBridgeRevision)), CPUIDSDK_fp_GetSouthBridgeRevision)

                Dim SouthBridgeRevisionPointer As IntPtr = GetSouthBridgeRevision.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SouthBridgeRevisionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Fills BusType and LinkWidth through ByRef arguments. The native delegate declares _bus_type
    ''' as ByRef Integer, so Visual Basic passes the BusTypes variable through a temporary Integer
    ''' and copies the result back after the call.
    ''' </summary>
    Public Sub GraphicBusLinkParameters(ByRef BusType As CPUIDSDK.BusTypes, ByRef LinkWidth As Integer)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(588334725)

            If pointer <> IntPtr.Zero Then

                Dim GetGraphicBusLinkParameters As CPUIDSDK_fp_GetGraphicBusLinkParameters = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetGraphicBusLinkParameters)), CPUIDSDK_fp_GetGraphicBusLinkParameters)

                GetGraphicBusLinkParameters.Invoke(Me.MainPointer, BusType, LinkWidth)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' One native call fills four ByRef outputs. On failure all four keep the values the caller
    ''' passed in.
    ''' </summary>
    Public Sub MemorySlotsConfig(ByRef SlotCount As Integer, ByRef UsedSlotCount As Integer, ByRef SlotMap As Integer, ByRef MaxModuleSize As Integer)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(158632200)

            If pointer <> IntPtr.Zero Then

                Dim GetMemorySlotsConfig As CPUIDSDK_fp_GetMemorySlotsConfig = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMemorySlotsConfig)), CPUIDSDK_fp_GetMemorySlotsConfig)

                GetMemorySlotsConfig.Invoke(Me.MainPointer, SlotCount, UsedSlotCount, SlotMap, MaxModuleSize)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handle-only string getter, copied from a native ANSI pointer.
    ''' </summary>
    Public Function BIOSVendor() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(143066449)

            If pointer <> IntPtr.Zero Then

                Dim GetBIOSVendor As CPUIDSDK_fp_GetBIOSVendor = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetBIOSVendor)), CPUIDSDK_fp_GetBIOSVendor)

                Dim BIOSVendorPointer As IntPtr = GetBIOSVendor.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(BIOSVendorPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Same pattern as BIOSVendor; a null native pointer gives Nothing.
    ''' </summary>
    Public Function BIOSVersion() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1963398533)

            If pointer <> IntPtr.Zero Then

                Dim GetBIOSVersion As CPUIDSDK_fp_GetBIOSVersion = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetBIOSVersion)), CPUIDSDK_fp_GetBIOSVersion)

                Dim BIOSVersionPointer As IntPtr = GetBIOSVersion.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(BIOSVersionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' The date comes back as native text, copied unchanged, with no parsing into a Date.
    ''' </summary>
    Public Function BIOSDate() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(391410181)

            If pointer <> IntPtr.Zero Then

                Dim GetBIOSDate As CPUIDSDK_fp_GetBIOSDate = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetBIOSDate)), CPUIDSDK_fp_GetBIOSDate)

                Dim BIOSDatePointer As IntPtr = GetBIOSDate.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(BIOSDatePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Mainboard strings follow the same copy rule as ProcessorName.
    ''' </summary>
    Friend Function MainboardVendor() As String

        ' The Try covers the whole body, so a missing DLL also ends in UndefinedString.
        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1495749720)

            If pointer <> IntPtr.Zero Then

                Dim GetMainboardVendor As CPUIDSDK_fp_GetMainboardVendor = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMainboardVendor)), CPUIDSDK_fp_GetMainboardVendor)

                Dim MainboardVendorPointer As IntPtr = GetMainboardVendor.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(MainboardVendorPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Friend mainboard string getter, same copy rule as MainboardVendor.
    ''' </summary>
    Friend Function MainboardModel() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1385666368)

            If pointer <> IntPtr.Zero Then

                Dim GetMainboardModel As CPUIDSDK_fp_GetMainboardModel = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMainboardModel)), CPUIDSDK_fp_GetMainboardModel)

                Dim MainboardModelPointer As IntPtr = GetMainboardModel.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(MainboardModelPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Friend; returns native text or "" on failure.
    ''' </summary>
    Friend Function MainboardRevision() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2006502604)

            If pointer <> IntPtr.Zero Then

                Dim GetMainboardRevision As CPUIDSDK_fp_GetMainboardRevision = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMainboardRevision)), CPUIDSDK_fp_GetMainboardRevision)

                Dim MainboardRevisionPointer As IntPtr = GetMainboardRevision.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(MainboardRevisionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Friend, so code outside the assembly cannot read it. The text is copied from a native ANSI
    ''' pointer.
    ''' </summary>
    Friend Function MainboardSerialNumber() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(872583783)

            If pointer <> IntPtr.Zero Then

                Dim GetMainboardSerialNumber As CPUIDSDK_fp_GetMainboardSerialNumber = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetMainboardSerialNumber)), CPUIDSDK_fp_GetMainboardSerialNumber)

                Dim MainboardSerialNumberPointer As IntPtr = GetMainboardSerialNumber.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(MainboardSerialNumberPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Public string getter with no index. The native ANSI pointer is copied into a managed String.
    ''' </summary>
    Public Function SystemManufacturer() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1764267874)

            If pointer <> IntPtr.Zero Then

                Dim GetSystemManufacturer As CPUIDSDK_fp_GetSystemManufacturer = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSystemManufacturer)), CPUIDSDK_fp_GetSystemManufacturer)

                Dim SystemManufacturerPointer As IntPtr = GetSystemManufacturer.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SystemManufacturerPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Same pattern as SystemManufacturer, with its own QueryInterface code.
    ''' </summary>
    Public Function SystemProductName() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1764267875)

            If pointer <> IntPtr.Zero Then

                Dim GetSystemProductName As CPUIDSDK_fp_GetSystemProductName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSystemProductName)), CPUIDSDK_fp_GetSystemProductName)

                Dim SystemProductNamePointer As IntPtr = GetSystemProductName.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SystemProductNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Handle-only string getter; "" when the entry point is missing.
    ''' </summary>
    Public Function SystemVersion() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1875639408)

            If pointer <> IntPtr.Zero Then

                Dim GetSystemVersion As CPUIDSDK_fp_GetSystemVersion = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSystemVersion)), CPUIDSDK_fp_GetSystemVersion)

                Dim SystemVersionPointer As IntPtr = GetSystemVersion.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SystemVersionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Copied from a native ANSI pointer, Nothing if that pointer is zero.
    ''' </summary>
    Public Function SystemSerialNumber() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1368473968)

            If pointer <> IntPtr.Zero Then

                Dim GetSystemSerialNumber As CPUIDSDK_fp_GetSystemSerialNumber = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSystemSerialNumber)), CPUIDSDK_fp_GetSystemSerialNumber)

                Dim SystemSerialNumberPointer As IntPtr = GetSystemSerialNumber.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SystemSerialNumberPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' The UUID arrives as native text and is returned as a String, not parsed into a Guid.
    ''' </summary>
    Public Function SystemUUID() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1502881025)

            If pointer <> IntPtr.Zero Then

                Dim GetSystemUUID As CPUIDSDK_fp_GetSystemUUID = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSystemUUID)), CPUIDSDK_fp_GetSystemUUID)

                Dim SystemUUIDPointer As IntPtr = GetSystemUUID.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(SystemUUIDPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Count of SPD modules. It is 0 both on failure and when native code reports none.
    ''' </summary>
    Public Function SPDModuleCount() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1785182103)

            If pointer <> IntPtr.Zero Then

                Dim GetNumberOfSPDModules As CPUIDSDK_fp_GetNumberOfSPDModules = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNumberOfSPDModules)), CPUIDSDK_fp_GetNumberOfSPDModules)

                Return GetNumberOfSPDModules.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Native Integer converted straight to MemoryTypes for the module at ModuleIndex; Undefined on
    ''' failure.
    ''' </summary>
    Public Function SPDModuleType(ByVal ModuleIndex As Integer) As CPUIDSDK.MemoryTypes

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1935016247)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleType As CPUIDSDK_fp_GetSPDModuleType = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleType)), CPUIDSDK_fp_GetSPDModuleType)

                Return GetSPDModuleType.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.MemoryTypes.Undefined

        Catch ex As Exception

            Return CPUIDSDK.MemoryTypes.Undefined

        End Try
    End Function
    ''' <summary>
    ''' Integer size for one module, 0 on failure.
    ''' </summary>
    Public Function SPDModuleSize(ByVal ModuleIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(395470194)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleSize As CPUIDSDK_fp_GetSPDModuleSize = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleSize)), CPUIDSDK_fp_GetSPDModuleSize)

                Return GetSPDModuleSize.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Per-module string copied from a native ANSI pointer.
    ''' </summary>
    Public Function SPDModuleManufacturer(ByVal ModuleIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(537002514)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleManufacturer As CPUIDSDK_fp_GetSPDModuleManufacturer = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleManufacturer)), CPUIDSDK_fp_GetSPDModuleManufacturer)

                Dim SPDModuleManufacturerPointer As IntPtr = GetSPDModuleManufacturer.Invoke(Me.MainPointer, ModuleIndex)

                Return Marshal.PtrToStringAnsi(SPDModuleManufacturerPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Integer result per module from native code, 0 on failure.
    ''' </summary>
    Public Function SPDModuleMaxFrequency(ByVal ModuleIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1629751153)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleMaxFrequency As CPUIDSDK_fp_GetSPDModuleMaxFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleMaxFrequency)), CPUIDSDK_fp_GetSPDModuleMaxFrequency)

                Return GetSPDModuleMaxFrequency.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Per-module text, copied with PtrToStringAnsi.
    ''' </summary>
    Public Function SPDModuleSpecification(ByVal ModuleIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1720845362)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleSpecification As CPUIDSDK_fp_GetSPDModuleSpecification = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleSpecification)), CPUIDSDK_fp_GetSPDModuleSpecification)

                Dim SPDModuleSpecificationPointer As IntPtr = GetSPDModuleSpecification.Invoke(Me.MainPointer, ModuleIndex)

                Return Marshal.PtrToStringAnsi(SPDModuleSpecificationPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Per-module text; "" when the entry point is missing.
    ''' </summary>
    Public Function SPDModulePartNumber(ByVal ModuleIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1732347393)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModulePartNumber As CPUIDSDK_fp_GetSPDModulePartNumber = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModulePartNumber)), CPUIDSDK_fp_GetSPDModulePartNumber)

                Dim SPDModulePartNumberPointer As IntPtr = GetSPDModulePartNumber.Invoke(Me.MainPointer, ModuleIndex)

                Return Marshal.PtrToStringAnsi(SPDModulePartNumberPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Friend, unlike most SPD getters; per-module text copied from a native pointer.
    ''' </summary>
    Friend Function SPDModuleSerialNumber(ByVal ModuleIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2009050842)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleSerialNumber As CPUIDSDK_fp_GetSPDModuleSerialNumber = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleSerialNumber)), CPUIDSDK_fp_GetSPDModuleSerialNumber)

                Dim SPDModuleSerialNumberPointer As IntPtr = GetSPDModuleSerialNumber.Invoke(Me.MainPointer, ModuleIndex)

                Return Marshal.PtrToStringAnsi(SPDModuleSerialNumberPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Single timing per module, 0.0 on failure.
    ''' </summary>
    Public Function SPDModuleMinTRCD(ByVal ModuleIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(54088579)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleMinTRCD As CPUIDSDK_fp_GetSPDModuleMinTRCD = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleMinTRCD)), CPUIDSDK_fp_GetSPDModuleMinTRCD)

                Return GetSPDModuleMinTRCD.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Single timing per module from its own entry point, 0.0 on failure.
    ''' </summary>
    Public Function SPDModuleMinTRP(ByVal ModuleIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1107822179)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleMinTRP As CPUIDSDK_fp_GetSPDModuleMinTRP = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleMinTRP)), CPUIDSDK_fp_GetSPDModuleMinTRP)

                Return GetSPDModuleMinTRP.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Single timing per module, 0.0 on failure. MemoryTRAS, by contrast, returns an Integer for
    ''' the current configuration.
    ''' </summary>
    Public Function SPDModuleMinTRAS(ByVal ModuleIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(671257091)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleMinTRAS As CPUIDSDK_fp_GetSPDModuleMinTRAS = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleMinTRAS)), CPUIDSDK_fp_GetSPDModuleMinTRAS)

                Return GetSPDModuleMinTRAS.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Single timing per module, 0.0 on failure.
    ''' </summary>
    Public Function SPDModuleMinTRC(ByVal ModuleIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2046685038)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleMinTRC As CPUIDSDK_fp_GetSPDModuleMinTRC = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleMinTRC)), CPUIDSDK_fp_GetSPDModuleMinTRC)

                Return GetSPDModuleMinTRC.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Returns the native Integer result and also passes Year and Week ByRef for native code to
    ''' fill. On failure it returns 0 and leaves Year and Week as they were.
    ''' </summary>
    Friend Function SPDModuleManufacturingDate(ByVal ModuleIndex As Integer, ByRef Year As Integer, ByRef Week As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(558311540)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleManufacturingDate As CPUIDSDK_fp_GetSPDModuleManufacturingDate = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleManufacturingDate)), CPUIDSDK_fp_GetSPDModuleManufacturingDate)

                Return GetSPDModuleManufacturingDate.Invoke(Me.MainPointer, ModuleIndex, Year, Week)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Friend; Integer per module, 0 on failure.
    ''' </summary>
    Friend Function SPDModuleNumberOfBanks(ByVal ModuleIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(43193217)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleNumberOfBanks As CPUIDSDK_fp_GetSPDModuleNumberOfBanks = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleNumberOfBanks)), CPUIDSDK_fp_GetSPDModuleNumberOfBanks)

                Return GetSPDModuleNumberOfBanks.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Friend; Integer per module, 0 on failure.
    ''' </summary>
    Friend Function SPDModuleDataWidth(ByVal ModuleIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1935831299)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleDataWidth As CPUIDSDK_fp_GetSPDModuleDataWidth = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleDataWidth)), CPUIDSDK_fp_GetSPDModuleDataWidth)

                Return GetSPDModuleDataWidth.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Number of profiles on one module. It pairs with SPDModuleProfileInfo, which takes a
    ''' ProfileIndex.
    ''' </summary>
    Public Function SPDModuleProfilesCount(ByVal ModuleIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1630036996)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleNumberOfProfiles As CPUIDSDK_fp_GetSPDModuleNumberOfProfiles = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleNumberOfProfiles)), CPUIDSDK_fp_GetSPDModuleNumberOfProfiles)

                Return GetSPDModuleNumberOfProfiles.Invoke(Me.MainPointer, ModuleIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Frequency, CL and Voltage are ByRef outputs filled by one native call. They keep the
    ''' caller's values when the entry point is missing or an exception is caught.
    ''' </summary>
    Public Sub SPDModuleProfileInfo(ByVal ModuleIndex As Integer, ByVal ProfileIndex As Integer, ByRef Frequency As Integer, ByRef CL As Single, ByRef Voltage As Single)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(420517153)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleProfileInfos As CPUIDSDK_fp_GetSPDModuleProfileInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleProfileInfos)), CPUIDSDK_fp_GetSPDModuleProfileInfos)

                GetSPDModuleProfileInfos.Invoke(Me.MainPointer, ModuleIndex, ProfileIndex, Frequency, CL, Voltage)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the EPP profile count and also passes EPPRevision ByRef. On failure the result is 0
    ''' and EPPRevision is untouched.
    ''' </summary>
    Public Function SPDModuleEPPProfilesCount(ByVal ModuleIndex As Integer, ByRef EPPRevision As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1900359794)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleNumberOfEPPProfiles As CPUIDSDK_fp_GetSPDModuleNumberOfEPPProfiles = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleNumberOfEPPProfiles)), CPUIDSDK_fp_GetSPDModuleNumberOfEPPProfiles)

                Return GetSPDModuleNumberOfEPPProfiles.Invoke(Me.MainPointer, ModuleIndex, EPPRevision)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Seven ByRef outputs filled by one native call for one module and profile. On failure every
    ''' output keeps its incoming value, so stale values from an earlier call can remain.
    ''' </summary>
    Public Sub SPDModuleEPPProfileInfo(ByVal ModuleIndex As Integer, ByVal ProfileIndex As Integer, ByRef Frequency As Integer, ByRef CL As Single, ByRef RCD As Single, ByRef RAS As Single, ByRef RP As Single, ByRef RC As Single, ByRef Voltage As Single)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1232291687)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleEPPProfileInfos As CPUIDSDK_fp_GetSPDModuleEPPProfileInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleEPPProfileInfos)), CPUIDSDK_fp_GetSPDModuleEPPProfileInfos)

                GetSPDModuleEPPProfileInfos.Invoke(Me.MainPointer, ModuleIndex, ProfileIndex, Frequency, CL, RCD, RAS, RP, RC, Voltage)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the XMP profile count and passes XMPRevision ByRef. On failure the result is 0 and
    ''' XMPRevision is untouched.
    ''' </summary>
    Public Function SPDModuleXMPProfilesCount(ByVal ModuleIndex As Integer, ByRef XMPRevision As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(663168579)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleNumberOfXMPProfiles As CPUIDSDK_fp_GetSPDModuleNumberOfXMPProfiles = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleNumberOfXMPProfiles)), CPUIDSDK_fp_GetSPDModuleNumberOfXMPProfiles)

                Return GetSPDModuleNumberOfXMPProfiles.Invoke(Me.MainPointer, ModuleIndex, XMPRevision)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Number of CL entries in one XMP profile. It pairs with SPDModuleXMPProfileCLInfos, which
    ''' takes a CLIndex.
    ''' </summary>
    Public Function SPDModuleXMPProfileCLCount(ByVal ModuleIndex As Integer, ByVal ProfileIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1081551113)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleXMPProfileNumberOfCL As CPUIDSDK_fp_GetSPDModuleXMPProfileNumberOfCL = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleXMPProfileNumberOfCL)), CPUIDSDK_fp_GetSPDModuleXMPProfileNumberOfCL)

                Return GetSPDModuleXMPProfileNumberOfCL.Invoke(Me.MainPointer, ModuleIndex, ProfileIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Module, profile and CL index go in by value; Frequency and CL come back ByRef, unchanged on
    ''' failure.
    ''' </summary>
    Public Sub SPDModuleXMPProfileCLInfos(ByVal ModuleIndex As Integer, ByVal ProfileIndex As Integer, ByVal CLIndex As Integer, ByRef Frequency As Integer, ByRef CL As Single)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1081551114)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleXMPProfileCLInfos As CPUIDSDK_fp_GetSPDModuleXMPProfileCLInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleXMPProfileCLInfos)), CPUIDSDK_fp_GetSPDModuleXMPProfileCLInfos)

                GetSPDModuleXMPProfileCLInfos.Invoke(Me.MainPointer, ModuleIndex, ProfileIndex, CLIndex, Frequency, CL)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Six ByRef outputs for one XMP profile, filled by one native call. The delegate's parameter
    ''' order is RCD, RAS, RP, Voltage, MaxFrequency, MaxCL, the same order as this method's.
    ''' </summary>
    Public Sub SPDModuleXMPProfileInfo(ByVal ModuleIndex As Integer, ByVal ProfileIndex As Integer, ByRef RCD As Single, ByRef RAS As Single, ByRef RP As Single, ByRef Voltage As Single, ByRef MaxFrequency As Integer, ByRef MaxCL As Single)

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(427237465)

            If pointer <> IntPtr.Zero Then

                Dim GetSPDModuleXMPProfileInfos As CPUIDSDK_fp_GetSPDModuleXMPProfileInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSPDModuleXMPProfileInfos)), CPUIDSDK_fp_GetSPDModuleXMPProfileInfos)

                GetSPDModuleXMPProfileInfos.Invoke(Me.MainPointer, ModuleIndex, ProfileIndex, RCD, RAS, RP, Voltage, MaxFrequency, MaxCL)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adapter count, 0 on failure or when native code reports none.
    ''' </summary>
    Public Function DisplayAdapterCount() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(556045461)

            If pointer <> IntPtr.Zero Then

                Dim GetNumberOfDisplayAdapter As CPUIDSDK_fp_GetNumberOfDisplayAdapter = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNumberOfDisplayAdapter)), CPUIDSDK_fp_GetNumberOfDisplayAdapter)

                Return GetNumberOfDisplayAdapter.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer ID for one adapter, 0 on failure.
    ''' </summary>
    Public Function DisplayAdapterID(ByVal AdapterIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(268793432)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterID As CPUIDSDK_fp_GetDisplayAdapterID = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterID)), CPUIDSDK_fp_GetDisplayAdapterID)

                Return GetDisplayAdapterID.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Adapter text copied from a native ANSI pointer.
    ''' </summary>
    Public Function DisplayAdapterName(ByVal AdapterIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1836035577)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterName As CPUIDSDK_fp_GetDisplayAdapterName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterName)), CPUIDSDK_fp_GetDisplayAdapterName)

                Dim DisplayAdapterNamePointer As IntPtr = GetDisplayAdapterName.Invoke(Me.MainPointer, AdapterIndex)

                Return Marshal.PtrToStringAnsi(DisplayAdapterNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Per-adapter text; "" when the entry point is missing.
    ''' </summary>
    Public Function DisplayAdapterCodeName(ByVal AdapterIndex As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(912266373)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterCodeName As CPUIDSDK_fp_GetDisplayAdapterCodeName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterCodeName)), CPUIDSDK_fp_GetDisplayAdapterCodeName)

                Dim DisplayAdapterCodeNamePointer As IntPtr = GetDisplayAdapterCodeName.Invoke(Me.MainPointer, AdapterIndex)

                Return Marshal.PtrToStringAnsi(DisplayAdapterCodeNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Number of performance levels for one adapter. It pairs with the PerformanceLevel arguments
    ''' of DisplayAdapterClock, DisplayAdapterStockClock and DisplayAdapterPerformanceLevelName.
    ''' </summary>
    Public Function DisplayAdapterPerformanceLevelCount(ByVal AdapterIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1885422624)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterNumberOfPerformanceLevels As CPUIDSDK_fp_GetDisplayAdapterNumberOfPerformanceLevels = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterNumberOfPerformanceLevels)), CPUIDSDK_fp_GetDisplayAdapterNumberOfPerformanceLevels)

                Return GetDisplayAdapterNumberOfPerformanceLevels.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer level for one adapter, 0 on failure.
    ''' </summary>
    Public Function DisplayAdapterCurrentPerformanceLevel(ByVal AdapterIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(942691698)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterCurrentPerformanceLevel As CPUIDSDK_fp_GetDisplayAdapterCurrentPerformanceLevel = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterCurrentPerformanceLevel)), CPUIDSDK_fp_GetDisplayAdapterCurrentPerformanceLevel)

                Return GetDisplayAdapterCurrentPerformanceLevel.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Adapter index and then level go to native code in that order, matching the delegate. The
    ''' text is copied from a native ANSI pointer.
    ''' </summary>
    Public Function DisplayAdapterPerformanceLevelName(ByVal AdapterIndex As Integer, ByVal PerformanceLevel As Integer) As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1954546742)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterPerformanceLevelName As CPUIDSDK_fp_GetDisplayAdapterPerformanceLevelName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterPerformanceLevelName)), CPUIDSDK_fp_GetDisplayAdapterPerformanceLevelName)

                Dim DisplayAdapterPerformanceLevelNamePointer As IntPtr = GetDisplayAdapterPerformanceLevelName.Invoke(Me.MainPointer, AdapterIndex, PerformanceLevel)

                Return Marshal.PtrToStringAnsi(DisplayAdapterPerformanceLevelNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' The public parameter order is adapter, level, source, but the native function takes level
    ''' first. The call below reorders the arguments, so a change here has to keep the two orders
    ''' apart.
    ''' </summary>
    Public Function DisplayAdapterClock(ByVal AdapterIndex As Integer, ByVal PerformanceLevel As Integer, ByVal Source As CPUIDSDK.DisplaySource) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1477837652)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterClock As CPUIDSDK_fp_GetDisplayAdapterClock = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterClock)), CPUIDSDK_fp_GetDisplayAdapterClock)

                ' PerformanceLevel is first and AdapterIndex second, matching _perf_level and
                ' _adapter_index in the delegate. Source becomes the _domain Integer.
                Return GetDisplayAdapterClock.Invoke(Me.MainPointer, PerformanceLevel, AdapterIndex, Source)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Same argument order as DisplayAdapterClock, level before adapter on the native side, with
    ''' its own entry point. It returns 0.0 on failure.
    ''' </summary>
    Public Function DisplayAdapterStockClock(ByVal AdapterIndex As Integer, ByVal PerformanceLevel As Integer, ByVal Source As CPUIDSDK.DisplaySource) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1736206840)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterStockClock As CPUIDSDK_fp_GetDisplayAdapterStockClock = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterStockClock)), CPUIDSDK_fp_GetDisplayAdapterStockClock)

                Return GetDisplayAdapterStockClock.Invoke(Me.MainPointer, PerformanceLevel, AdapterIndex, Source)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Single per adapter, 0.0 on failure.
    ''' </summary>
    Public Function DisplayAdapterManufacturingProcess(ByVal AdapterIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(352724994)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterManufacturingProcess As CPUIDSDK_fp_GetDisplayAdapterManufacturingProcess = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterManufacturingProcess)), CPUIDSDK_fp_GetDisplayAdapterManufacturingProcess)

                Return GetDisplayAdapterManufacturingProcess.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Adapter index and source go to native code in that order; no performance level is involved.
    ''' It returns 0.0 on failure.
    ''' </summary>
    Public Function DisplayAdapterTemperature(ByVal AdapterIndex As Integer, ByVal Source As CPUIDSDK.DisplaySource) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1990651596)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterTemperature As CPUIDSDK_fp_GetDisplayAdapterTemperature = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterTemperature)), CPUIDSDK_fp_GetDisplayAdapterTemperature)

                Return GetDisplayAdapterTemperature.Invoke(Me.MainPointer, AdapterIndex, Source)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Integer per adapter, 0 on failure.
    ''' </summary>
    Public Function DisplayAdapterFanSpeed(ByVal AdapterIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1193894025)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterFanSpeed As CPUIDSDK_fp_GetDisplayAdapterFanSpeed = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterFanSpeed)), CPUIDSDK_fp_GetDisplayAdapterFanSpeed)

                Return GetDisplayAdapterFanSpeed.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer per adapter from its own entry point, 0 on failure.
    ''' </summary>
    Public Function DisplayAdapterFanPWM(ByVal AdapterIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1793646016)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterFanPWM As CPUIDSDK_fp_GetDisplayAdapterFanPWM = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterFanPWM)), CPUIDSDK_fp_GetDisplayAdapterFanPWM)

                Return GetDisplayAdapterFanPWM.Invoke(Me.MainPointer, AdapterIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' The Boolean reports success and the value comes back ByRef. MemoryTypeSuccess stays 0 when
    ''' the entry point is missing, which reads as False.
    ''' </summary>
    Public Function DisplayAdapterMemoryType(ByVal AdapterIndex As Integer, ByRef MemoryType As CPUIDSDK.DisplayMemoryType) As Boolean

        Try

            Dim MemoryTypeSuccess As Integer

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1480814744)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterMemoryType As CPUIDSDK_fp_GetDisplayAdapterMemoryType = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterMemoryType)), CPUIDSDK_fp_GetDisplayAdapterMemoryType)

                ' The delegate declares _type as ByRef Integer, so Visual Basic passes MemoryType
                ' through a temporary Integer and copies the native result back into the enum
                ' variable after the call.
                MemoryTypeSuccess = GetDisplayAdapterMemoryType.Invoke(Me.MainPointer, AdapterIndex, MemoryType)

            End If

            ' Only an exact native 1 counts as success; MemoryType may still have been written on
            ' other results.
            If (MemoryTypeSuccess = 1) Then

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Same success pattern as DisplayAdapterMemoryType; MemorySize is filled ByRef.
    ''' </summary>
    Public Function DisplayAdapterMemorySize(ByVal AdapterIndex As Integer, ByRef MemorySize As Integer) As Boolean

        Try

            Dim MemorySizeSuccess As Integer

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(628508208)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterMemorySize As CPUIDSDK_fp_GetDisplayAdapterMemorySize = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterMemorySize)), CPUIDSDK_fp_GetDisplayAdapterMemorySize)

                MemorySizeSuccess = GetDisplayAdapterMemorySize.Invoke(Me.MainPointer, AdapterIndex, MemorySize)

            End If

            If (MemorySizeSuccess = 1) Then

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Success flag plus ByRef BusWidth. It returns False when the entry point is missing, because
    ''' the local stays 0.
    ''' </summary>
    Public Function DisplayAdapterMemoryBusWidth(ByVal AdapterIndex As Integer, ByRef BusWidth As Integer) As Boolean

        Try

            Dim MemoryBusWidthSuccess As Integer

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1646617732)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterMemoryBusWidth As CPUIDSDK_fp_GetDisplayAdapterMemoryBusWidth = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterMemoryBusWidth)), CPUIDSDK_fp_GetDisplayAdapterMemoryBusWidth)

                MemoryBusWidthSuccess = GetDisplayAdapterMemoryBusWidth.Invoke(Me.MainPointer, AdapterIndex, BusWidth)

            End If

            If (MemoryBusWidthSuccess = 1) Then

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Handle-only string getter, copied from a native ANSI pointer.
    ''' </summary>
    Public Function DisplayDriverVersion() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(1077416834)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayDriverVersion As CPUIDSDK_fp_GetDisplayDriverVersion = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayDriverVersion)), CPUIDSDK_fp_GetDisplayDriverVersion)

                Dim DisplayDriverVersionPointer As IntPtr = GetDisplayDriverVersion.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(DisplayDriverVersionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Text copied from a native ANSI pointer; "" when the entry point is missing.
    ''' </summary>
    Public Function DisplayDirectXVersion() As String

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(70477703)

            If pointer <> IntPtr.Zero Then

                Dim GetDirectXVersion As CPUIDSDK_fp_GetDirectXVersion = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDirectXVersion)), CPUIDSDK_fp_GetDirectXVersion)

                Dim DisplayDirectXVersionPointer As IntPtr = GetDirectXVersion.Invoke(Me.MainPointer)

                Return Marshal.PtrToStringAnsi(DisplayDirectXVersionPointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' BusType is a plain Integer here, not BusTypes, and MultiVPU is also ByRef. The result is
    ''' True only when native code returns 1.
    ''' </summary>
    Public Function DisplayAdapterBusInfos(ByVal AdapterIndex As Integer, ByRef BusType As Integer, ByRef MultiVPU As Integer) As Boolean

        Try

            Dim DisplayAdapterBusInfosSuccess As Integer

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(689520768)

            If pointer <> IntPtr.Zero Then

                Dim GetDisplayAdapterBusInfos As CPUIDSDK_fp_GetDisplayAdapterBusInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDisplayAdapterBusInfos)), CPUIDSDK_fp_GetDisplayAdapterBusInfos)

                DisplayAdapterBusInfosSuccess = GetDisplayAdapterBusInfos.Invoke(Me.MainPointer, AdapterIndex, BusType, MultiVPU)

            End If

            If (DisplayAdapterBusInfosSuccess = 1) Then

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Number of hardware monitor devices. MonitorIndex in the other monitor methods selects one of
    ''' these.
    ''' </summary>
    Public Function HardwareMonitorsCount() As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(621114419)

            If pointer <> IntPtr.Zero Then

                Dim GetNumberOfDevices As CPUIDSDK_fp_GetNumberOfDevices = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNumberOfDevices)), CPUIDSDK_fp_GetNumberOfDevices)

                Return GetNumberOfDevices.Invoke(Me.MainPointer)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' The native Integer converts straight to MonitorClasses, so COMPOSITE may be set alongside a
    ''' class bit. It returns Undefined on failure.
    ''' </summary>
    Public Function HardwareMonitorClass(ByVal MonitorIndex As Integer) As CPUIDSDK.MonitorClasses

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(914388262)

            If pointer <> IntPtr.Zero Then

                Dim GetDeviceClass As CPUIDSDK_fp_GetDeviceClass = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDeviceClass)), CPUIDSDK_fp_GetDeviceClass)

                Return GetDeviceClass.Invoke(Me.MainPointer, MonitorIndex)

            End If

            Return CPUIDSDK.MonitorClasses.Undefined

        Catch ex As Exception

            Return CPUIDSDK.MonitorClasses.Undefined

        End Try
    End Function
    ''' <summary>
    ''' Per-monitor text copied from a native ANSI pointer.
    ''' </summary>
    Public Function HardwareMonitorName(ByVal MonitorIndex As Integer) As String


        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(961816339)

            If pointer <> IntPtr.Zero Then

                Dim GetDeviceName As CPUIDSDK_fp_GetDeviceName = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetDeviceName)), CPUIDSDK_fp_GetDeviceName)


                Dim DeviceNamePointer As IntPtr = GetDeviceName.Invoke(Me.MainPointer, MonitorIndex)

                Return Marshal.PtrToStringAnsi(DeviceNamePointer)

            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Counts the sensors of one class on one monitor. SensorClass goes to native code as its
    ''' Integer bit value.
    ''' </summary>
    Public Function HardwareMonitorSensorsCount(ByVal MonitorIndex As Integer, ByVal SensorClass As CPUIDSDK.SensorClasses) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-1788701296)

            If pointer <> IntPtr.Zero Then

                Dim GetNumberOfSensors As CPUIDSDK_fp_GetNumberOfSensors = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetNumberOfSensors)), CPUIDSDK_fp_GetNumberOfSensors)

                Return GetNumberOfSensors.Invoke(Me.MainPointer, MonitorIndex, SensorClass)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Returns True only when native code returns 1. In that case SensorName is built from the name
    ''' pointer native code wrote. The numeric outputs are ByRef and passed straight through, so
    ''' they hold whatever native code wrote even when the result is False.
    ''' </summary>
    Public Function HardwareMonitorSensorInfo(ByVal MonitorIndex As Integer, ByVal SensorIndex As Integer, ByVal SensorClass As CPUIDSDK.SensorClasses, ByRef SensorName As String, ByRef RawValue As Integer, ByRef Value As Single, ByRef MinValue As Single, ByRef MaxValue As Single) As Boolean

        Try

            Dim Success As Integer

            Dim SensorNamePointer As IntPtr

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(879298889)

            If pointer <> IntPtr.Zero Then

                Dim GetSensorInfos As CPUIDSDK_fp_GetSensorInfos = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSensorInfos)), CPUIDSDK_fp_GetSensorInfos)


                ' SensorNamePointer starts as IntPtr.Zero and is passed ByRef, so native code can
                ' replace it with the address of the name string.
                Success = GetSensorInfos.Invoke(Me.MainPointer, MonitorIndex, SensorIndex, SensorClass, SensorNamePointer, RawValue, Value, MinValue, MaxValue)

            End If

            ' On failure SensorName is not assigned and keeps the caller's value.
            If (Success = 1) Then

                SensorName = Marshal.PtrToStringAnsi(SensorNamePointer)

                Return True

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Looks a reading up by SensorTypes alone. MonitorIndex and SensorIndex are ByRef, so native
    ''' code can report which monitor and sensor supplied the value. The result is 0.0 on failure.
    ''' </summary>
    Public Function HardwareMonitorSensorValue(ByVal SensorType As CPUIDSDK.SensorTypes, ByRef MonitorIndex As Integer, ByRef SensorIndex As Integer) As Single

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(302068752)

            If pointer <> IntPtr.Zero Then

                Dim GetSensorTypeValue As CPUIDSDK_fp_GetSensorTypeValue = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetSensorTypeValue)), CPUIDSDK_fp_GetSensorTypeValue)

                Return GetSensorTypeValue.Invoke(Me.MainPointer, SensorType, MonitorIndex, SensorIndex)

            End If

            Return CPUIDSDK.UndefinedSingle

        Catch ex As Exception

            Return CPUIDSDK.UndefinedSingle

        End Try
    End Function
    ''' <summary>
    ''' Integer per processor, unlike the Single ProcessorCoreClockFrequency. It returns 0 on
    ''' failure.
    ''' </summary>
    Public Function ProcessorStockClockFrequency(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(156783461)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorStockClockFrequency As CPUIDSDK_fp_GetProcessorStockClockFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorStockClockFrequency)), CPUIDSDK_fp_GetProcessorStockClockFrequency)

                Return GetProcessorStockClockFrequency.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Integer per processor; ProcessorRatedBusFrequency gives a related Single.
    ''' </summary>
    Public Function ProcessorStockBusFrequency(ByVal ProcessorIndex As Integer) As Integer

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(-2129460199)

            If pointer <> IntPtr.Zero Then

                Dim GetProcessorStockBusFrequency As CPUIDSDK_fp_GetProcessorStockBusFrequency = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_GetProcessorStockBusFrequency)), CPUIDSDK_fp_GetProcessorStockBusFrequency)

                Return GetProcessorStockBusFrequency.Invoke(Me.MainPointer, ProcessorIndex)

            End If

            Return CPUIDSDK.UndefinedInteger

        Catch ex As Exception

            Return CPUIDSDK.UndefinedInteger

        End Try
    End Function
    ''' <summary>
    ''' Writes a clock value and returns True only when native code returns 1. Unlike the getters,
    ''' the native setter takes the adapter index before the performance level, and the call passes
    ''' them in that order.
    ''' </summary>
    Public Function DisplayAdapterClockSet(ByVal AdapterIndex As Integer, ByVal PerformanceLevel As Integer, ByVal Source As CPUIDSDK.DisplaySource, ByVal Value As Single) As Boolean

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(306718566)

            If pointer <> IntPtr.Zero Then

                Dim SetDisplayAdapterClock As CPUIDSDK_fp_SetDisplayAdapterClock = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_SetDisplayAdapterClock)), CPUIDSDK_fp_SetDisplayAdapterClock)

                If (SetDisplayAdapterClock.Invoke(Me.MainPointer, AdapterIndex, PerformanceLevel, Source, Value) = 1) Then

                    Return True

                End If

                Return False

            End If

            ' This is reached only when the entry point is missing, so no value was sent.
            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Writes a sensor value and returns True only when native code returns exactly 1. MonitorIndex
    ''' goes to native code as _hwm_index.
    ''' </summary>
    Public Function HardwareMonitorSensorValueSet(ByVal MonitorIndex As Integer, ByVal SensorIndex As Integer, ByVal SensorClass As CPUIDSDK.SensorClasses, ByVal SensorValue As Single) As Boolean

        Try

            Dim pointer As IntPtr = CPUIDSDK.QueryInterface(403849987)

            If pointer <> IntPtr.Zero Then

                Dim SetSensorValue As CPUIDSDK_fp_SetSensorValue = DirectCast(Marshal.GetDelegateForFunctionPointer(pointer, GetType(CPUIDSDK_fp_SetSensorValue)), CPUIDSDK_fp_SetSensorValue)

                If (SetSensorValue.Invoke(Me.MainPointer, MonitorIndex, SensorIndex, SensorClass, SensorValue) = 1) Then

                    Return True

                End If

                Return False

            End If

            Return False

        Catch ex As Exception

            Return False

        End Try
    End Function
    ''' <summary>
    ''' Exact-value lookup of the processor ID in ProcessorModel. Enum.GetName returns Nothing when
    ''' no member has that value, so an unlisted or failed ID gives Nothing rather than
    ''' UndefinedString.
    ''' </summary>
    Public Function ProcessorModelName(ByVal ProcessorIndex As Integer) As String

        Try

            Dim ProcessorID As Integer = Me.ProcessorID(ProcessorIndex)

            ' A ProcessorID of 0 has no ProcessorModel member, so failure in ProcessorID also ends
            ' as Nothing here.
            Return [Enum].GetName(GetType(CPUIDSDK.ProcessorModel), ProcessorID)

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Names the manufacturer of a processor by the same floor lookup as ProcessorFamilyName. It
    ''' returns "" for IDs of 0 or below and on a caught exception.
    ''' </summary>
    Public Function ProcessorManufacturerName(ByVal ProcessorIndex As Integer) As String

        Try

            Dim ProcessorID As Integer = Me.ProcessorID(ProcessorIndex)

            If ProcessorID > 0 Then

                ' Unknown is 0 and the rest are single bits up to Transmeta &H10000000, all
                ' positive, so GetValues yields ascending order and Array.Reverse makes it
                ' descending.
                Dim ProcessorManufacturers() As CPUIDSDK.ProcessorManufacturer = [Enum].GetValues(GetType(CPUIDSDK.ProcessorManufacturer))
                Array.Reverse(ProcessorManufacturers)

                For Each ProcessorManufacturer As CPUIDSDK.ProcessorManufacturer In ProcessorManufacturers

                    ' Worked example: PhenomX3 &H2004002 is below Transmeta, Via and Cyrix and not
                    ' below AMD &H2000000, so the method returns "AMD". For any positive ID below
                    ' &H1000000, Unknown matches.
                    If ProcessorID >= ProcessorManufacturer Then

                        Return [Enum].GetName(GetType(CPUIDSDK.ProcessorManufacturer), ProcessorManufacturer)

                    End If
                Next
            End If

            Return CPUIDSDK.UndefinedString

        Catch ex As Exception

            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' Builds a comma-separated list of the instruction sets native code reports for one processor.
    ''' The SSE generations are folded into a single placeholder entry, which is filled in at the
    ''' end. It makes one native availability call per InstructionSet member, so each call
    ''' re-queries the entry point.
    ''' </summary>
    Public Function ProcessorInstructionSet(ByVal ProcessorIndex As Integer) As String

        Try

            Dim SSELabel As String
            ' Sets collects the entries in order. An SSE group appears in it as the literal ",
            ' XXX" until the final Replace.
            Dim Sets As New StringBuilder()
            ' GetValues returns the members in ascending value order, MMX (1) first and VMX (18)
            ' last, so the output follows numeric order.
            Dim InstructionSets() As CPUIDSDK.InstructionSet = [Enum].GetValues(GetType(CPUIDSDK.InstructionSet))

            ' SSELabel holds the growing SSE label, such as "SSE (1" and then "SSE (1-2". An empty
            ' SSELabel means no SSE generation has been seen yet, which the later cases test for.
            SSELabel = ""

            ' Enum.GetValues returns the members sorted by value, so the sets are visited in
            ' numeric order: SSE (5), SSE2 (6), SSE3 (7), SSSE3 (8), SSE4_1 (9). SSSE3 falls to
            ' Case Else and is listed on its own. The placeholder was written before it, so MMX,
            ' SSE, SSE2, SSE3, SSSE3 and SSE4_1 give "MMX, SSE (1-2-3-4.1), SSSE3".
            For Each InstructionSet As CPUIDSDK.InstructionSet In InstructionSets

                ' ProcessorInstructionSetAvailable returns False on any failure, so an unavailable
                ' library leaves every set out and yields "".
                If Me.ProcessorInstructionSetAvailable(ProcessorIndex, InstructionSet) = True Then

                    Select Case InstructionSet
                        ' SSE (5) has the lowest value in the group, so SSELabel is still "" when
                        ' it arrives and is set to "SSE (1" without a test.
                        Case CPUIDSDK.InstructionSet.ISet_SSE

                            SSELabel = "SSE (1"

                            ' The placeholder carries its own ", " separator, so it is only
                            ' appended after an entry already in Sets.
                            If Sets.Length > 0 Then

                                Sets.Append(", XXX")

                            End If
                        Case CPUIDSDK.InstructionSet.ISet_SSE2

                            ' Only the generation that opens the group writes a placeholder, so
                            ' the group appears at most once in Sets however many generations are
                            ' found.
                            If SSELabel = "" Then

                                If Sets.Length > 0 Then

                                    Sets.Append(", XXX")

                                End If

                                SSELabel = "SSE (2"
                            Else

                                ' Later generations extend the open label, so SSE then SSE2 gives
                                ' "SSE (1-2".
                                SSELabel = SSELabel & "-2"
                            End If
                        Case CPUIDSDK.InstructionSet.ISet_SSE3

                            If SSELabel = "" Then

                                If Sets.Length > 0 Then

                                    Sets.Append(", XXX")

                                End If

                                SSELabel = "SSE (3"
                            Else

                                SSELabel = SSELabel & "-3"
                            End If
                        Case CPUIDSDK.InstructionSet.ISet_SSE4_1

                            If SSELabel = "" Then

                                If Sets.Length > 0 Then

                                    Sets.Append(", XXX")

                                End If

                                SSELabel = "SSE (4.1"
                            Else

                                SSELabel = SSELabel & "-4.1"
                            End If
                        ' SSE4_2 is 12, so it comes after SSE4_1 (9): SSE, SSE2 and SSE4_2 give
                        ' "SSE (1-2-4.2".
                        Case CPUIDSDK.InstructionSet.ISet_SSE4_2

                            If SSELabel = "" Then

                                If Sets.Length > 0 Then

                                    Sets.Append(", XXX")

                                End If

                                SSELabel = "SSE (4.2"
                            Else

                                SSELabel = SSELabel & "-4.2"
                            End If
                        ' SSE4A follows the same open-or-extend rule with the suffix "4A".
                        Case CPUIDSDK.InstructionSet.ISet_SSE4A

                            If SSELabel = "" Then

                                If Sets.Length > 0 Then

                                    Sets.Append(", XXX")

                                End If

                                SSELabel = "SSE (4A"
                            Else

                                SSELabel = SSELabel & "-4A"
                            End If
                        ' Every other member becomes its own entry, with the ISet_ prefix removed:
                        ' ISet_3DNow gives "3DNow", ISet_SSE5 gives "SSE5", ISet_EM64T gives
                        ' "EM64T".
                        Case Else

                            If Sets.Length > 0 Then

                                Sets.Append(", ")

                            End If

                            Sets.Append([Enum].GetName(GetType(CPUIDSDK.InstructionSet), InstructionSet).Replace("ISet_", "").Replace("_", "."))
                    End Select

                End If
            Next
            ' With no SSE generation found, Sets is returned as built, with no placeholder in it.
            If SSELabel <> "" Then

                ' A "-" means two or more generations were found, so the label is closed: "SSE
                ' (1-2-3" becomes "SSE (1-2-3)".
                If SSELabel.Contains("-") = True Then

                    Return Sets.ToString().Replace("XXX", SSELabel & ")")
                Else

                    ' With one generation, the parenthesis is removed instead: "SSE (1" becomes
                    ' "SSE", "SSE (2" becomes "SSE2" and "SSE (4A" becomes "SSE4A".
                    Return Sets.ToString().Replace("XXX", SSELabel.Replace(" (1", "").Replace(" (", ""))
                End If

            End If

            Return Sets.ToString()

        Catch ex As Exception

            ' Any exception discards the partial list and returns "".
            Return CPUIDSDK.UndefinedString

        End Try
    End Function
    ''' <summary>
    ''' These delegate signatures define what native code reads and writes. objptr is the instance
    ''' handle.
    ''' </summary>
    Private Delegate Sub CPUIDSDK_fp_Close(ByVal objptr As IntPtr)
    ''' <summary>
    ''' Takes no handle, because it is the call that produces one; CreateInstance stores its result
    ''' in MainPointer.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_CreateInstance() As IntPtr
    ''' <summary>
    ''' The only delegate besides Close that returns nothing and takes only the handle besides
    ''' RefreshInformation.
    ''' </summary>
    Private Delegate Sub CPUIDSDK_fp_DestroyInstance(ByVal objptr As IntPtr)
    Private Delegate Function CPUIDSDK_fp_GetBIOSDate(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetBIOSVendor(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetBIOSVersion(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetBusFrequency(ByVal objptr As IntPtr) As Single
    ''' <summary>
    ''' Returns a plain Integer, which HardwareMonitorClass converts to MonitorClasses.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetDeviceClass(ByVal objptr As IntPtr, ByVal _device_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDeviceName(ByVal objptr As IntPtr, ByVal _device_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetDirectXVersion(ByVal objptr As IntPtr) As IntPtr
    ''' <summary>
    ''' Two ByRef Integer outputs plus an Integer status, which DisplayAdapterBusInfos compares with
    ''' 1.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterBusInfos(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByRef _bus_type As Integer, ByRef _multi_vpu As Integer) As Integer
    ''' <summary>
    ''' Level comes before adapter in this signature, the reverse of the public DisplayAdapterClock
    ''' parameters.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterClock(ByVal objptr As IntPtr, ByVal _perf_level As Integer, ByVal _adapter_index As Integer, ByVal _domain As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterCodeName(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterCurrentPerformanceLevel(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterFanPWM(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterFanSpeed(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterID(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterManufacturingProcess(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterMemoryBusWidth(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByRef _bus_width As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterMemorySize(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByRef _size As Integer) As Integer
    ''' <summary>
    ''' _type is ByRef Integer, while the wrapper passes a DisplayMemoryType variable, through a
    ''' temporary copied back after the call.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterMemoryType(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByRef _type As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterName(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterNumberOfPerformanceLevels(ByVal objptr As IntPtr, ByVal _adapter_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterPerformanceLevelName(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByVal _perf_level As Integer) As IntPtr
    ''' <summary>
    ''' Same level-first order as CPUIDSDK_fp_GetDisplayAdapterClock.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterStockClock(ByVal objptr As IntPtr, ByVal _perf_level As Integer, ByVal _adapter_index As Integer, ByVal _domain As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetDisplayAdapterTemperature(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByVal _domain As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetDisplayDriverVersion(ByVal objptr As IntPtr) As IntPtr
    ''' <summary>
    ''' Returns nothing; the version comes back only through _version.
    ''' </summary>
    Private Delegate Sub CPUIDSDK_fp_GetDllVersion(ByVal objptr As IntPtr, ByRef _version As Integer)
    Private Delegate Sub CPUIDSDK_fp_GetGraphicBusLinkParameters(ByVal objptr As IntPtr, ByRef _bus_type As Integer, ByRef _link_width As Integer)
    Private Delegate Function CPUIDSDK_fp_GetMainboardModel(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetMainboardRevision(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetMainboardSerialNumber(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetMainboardVendor(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetMemoryCASLatency(ByVal objptr As IntPtr) As Single
    Private Delegate Function CPUIDSDK_fp_GetMemoryClockFrequency(ByVal objptr As IntPtr) As Single
    Private Delegate Function CPUIDSDK_fp_GetMemoryCommandRate(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemoryNumberOfChannels(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemoryRASPrecharge(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemoryRAStoCASDelay(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemorySize(ByVal objptr As IntPtr) As Integer
    ''' <summary>
    ''' Four ByRef Integer outputs in slots, used slots, slot map, max module size order, matching
    ''' MemorySlotsConfig.
    ''' </summary>
    Private Delegate Sub CPUIDSDK_fp_GetMemorySlotsConfig(ByVal objptr As IntPtr, ByRef _nbslots As Integer, ByRef _nbusedslots As Integer, ByRef _slotmap As Integer, ByRef _maxmodulesize As Integer)
    Private Delegate Function CPUIDSDK_fp_GetMemoryTRAS(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemoryTRC(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetMemoryType(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetNbProcessors(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetNorthBridgeModel(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetNorthBridgeRevision(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetNorthBridgeVendor(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetNumberOfDevices(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetNumberOfDisplayAdapter(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetNumberOfSPDModules(ByVal objptr As IntPtr) As Integer
    Private Delegate Function CPUIDSDK_fp_GetNumberOfSensors(ByVal objptr As IntPtr, ByVal _device_index As Integer, ByVal _sensor_class As Integer) As Integer
    ''' <summary>
    ''' Cache level and type go in by value; count and size come back ByRef.
    ''' </summary>
    Private Delegate Sub CPUIDSDK_fp_GetProcessorCacheParameters(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _cache_level As Integer, ByVal _cache_type As Integer, ByRef _NbCaches As Integer, ByRef _size As Integer)
    Private Delegate Function CPUIDSDK_fp_GetProcessorCodeName(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetProcessorCoreClockFrequency(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _core_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetProcessorCoreClockMultiplier(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _core_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetProcessorCoreCount(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorCoreTemperature(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _core_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetProcessorCoreThreadCount(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _core_index As Integer) As Integer
    ''' <summary>
    ''' Source of the packed ID that the enum-based name methods decode.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetProcessorID(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorManufacturingProcess(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetProcessorMaxCacheLevel(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorName(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetProcessorPackage(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetProcessorRatedBusFrequency(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetProcessorSpecification(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetProcessorStepping(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetProcessorStockBusFrequency(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorStockClockFrequency(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorThreadAPICID(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _core_index As Integer, ByVal _thread_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetProcessorThreadCount(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Integer
    ''' <summary>
    ''' Returns Single; ProcessorVoltageID widens it to Double.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetProcessorVoltageID(ByVal objptr As IntPtr, ByVal _proc_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleDataWidth(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    Private Delegate Sub CPUIDSDK_fp_GetSPDModuleEPPProfileInfos(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByVal _profile_index As Integer, ByRef _frequency As Single, ByRef _tCL As Single, ByRef _tRCD As Single, ByRef _tRAS As Single, ByRef _tRP As Single, ByRef _tRC As Single, ByRef _nominal_vdd As Single)
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleManufacturer(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleManufacturingDate(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByRef _year As Integer, ByRef _week As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleMaxFrequency(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleMinTRAS(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleMinTRC(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleMinTRCD(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleMinTRP(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleNumberOfBanks(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    ''' <summary>
    ''' Returns the count and writes the revision through _epp_revision.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleNumberOfEPPProfiles(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByRef _epp_revision As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleNumberOfProfiles(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleNumberOfXMPProfiles(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByRef _xmp_revision As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModulePartNumber(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As IntPtr
    Private Delegate Sub CPUIDSDK_fp_GetSPDModuleProfileInfos(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByVal _profile_index As Integer, ByRef _frequency As Single, ByRef _tCL As Single, ByRef _nominal_vdd As Single)
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleSerialNumber(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleSize(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleSpecification(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleType(ByVal objptr As IntPtr, ByVal _spd_index As Integer) As Integer
    Private Delegate Sub CPUIDSDK_fp_GetSPDModuleXMPProfileCLInfos(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByVal _profile_index As Integer, ByVal _cl_index As Integer, ByRef _frequency As Single, ByRef _CL As Single)
    Private Delegate Sub CPUIDSDK_fp_GetSPDModuleXMPProfileInfos(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByVal _profile_index As Integer, ByRef _tRCD As Single, ByRef _tRAS As Single, ByRef _tRP As Single, ByRef _nominal_vdd As Single, ByRef _max_freq As Integer, ByRef _max_CL As Single)
    Private Delegate Function CPUIDSDK_fp_GetSPDModuleXMPProfileNumberOfCL(ByVal objptr As IntPtr, ByVal _spd_index As Integer, ByVal _profile_index As Integer) As Integer
    ''' <summary>
    ''' _szNamePtr is ByRef IntPtr, so native code writes a pointer that HardwareMonitorSensorInfo
    ''' then copies with PtrToStringAnsi.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetSensorInfos(ByVal objptr As IntPtr, ByVal _device_index As Integer, ByVal _sensor_index As Integer, ByVal _sensor_class As Integer, ByRef _szNamePtr As IntPtr, ByRef _raw_value As Integer, ByRef _value As Single, ByRef _min_value As Single, ByRef _max_value As Single) As Integer
    ''' <summary>
    ''' _device_index and _sensor_index are ByRef, so native code can return the location of the
    ''' sensor it used.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_GetSensorTypeValue(ByVal objptr As IntPtr, ByVal _sensor_type As Integer, ByRef _device_index As Integer, ByRef _sensor_index As Integer) As Single
    Private Delegate Function CPUIDSDK_fp_GetSouthBridgeModel(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSouthBridgeRevision(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSouthBridgeVendor(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSystemManufacturer(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSystemProductName(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSystemSerialNumber(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSystemUUID(ByVal objptr As IntPtr) As IntPtr
    Private Delegate Function CPUIDSDK_fp_GetSystemVersion(ByVal objptr As IntPtr) As IntPtr
    ''' <summary>
    ''' The two String parameters are marshaled as native strings with default settings. _errorcode
    ''' and _extended_errorcode are ByRef, so native code can report failure detail through them.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_Init(ByVal objptr As IntPtr, ByVal _szDllPath As String, ByVal _szDllFilename As String, ByVal _config_flag As Integer, ByRef _errorcode As Integer, ByRef _extended_errorcode As Integer) As Integer
    ''' <summary>
    ''' Returns an Integer that ProcessorInstructionSetAvailable treats as available only when it
    ''' equals 1.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_IsProcessorInstructionSetAvailable(ByVal objptr As IntPtr, ByVal _proc_index As Integer, ByVal _iset As Integer) As Integer
    Private Delegate Sub CPUIDSDK_fp_RefreshInformation(ByVal objptr As IntPtr)
    ''' <summary>
    ''' Adapter before level here, the reverse of the clock getters; DisplayAdapterClockSet passes
    ''' them in this order.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_SetDisplayAdapterClock(ByVal objptr As IntPtr, ByVal _adapter_index As Integer, ByVal _perf_level As Integer, ByVal _domain As Integer, ByVal _fValue As Single) As Integer
    ''' <summary>
    ''' _hwm_index receives the wrapper's MonitorIndex; the result is compared with 1 for success.
    ''' </summary>
    Private Delegate Function CPUIDSDK_fp_SetSensorValue(ByVal objptr As IntPtr, ByVal _hwm_index As Integer, ByVal _sensor_index As Integer, ByVal _sensor_class As Integer, ByVal _value As Single) As Integer

End Class
