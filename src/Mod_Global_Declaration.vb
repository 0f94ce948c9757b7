' Holds program-wide state shared by the other modules: the USB board handle and serial, frequency
' and divider values, the current chip's description, exact-frequency mode flags and register-file
' bookkeeping kept up to date by the register access routines. It also keeps the cursor offset and
' drag flag used for moving a window with the mouse.
Option Explicit On

Module Mod_Global_Declaration
    'USB variable declaration
    Public DEVELOPERMODE As Boolean = False
    Public Handle_USB_SynthBoard As Integer
    Public SerNo_USB_SynthBoard As String
    Public USBSERNO_INERFACE_UNPLUGED As Boolean = False
    Public COMP_freq As Double
    Public XTAL_freq As Double
    Public REF_DIVRATIO As Long
    Public VCO_REGISTER As Long
    ''' <summary>
    ''' Set to the path of the last register file whose revision line passed the check in
    ''' Read_Register_File.
    ''' </summary>
    Public existing_reg_file As String
    Public EXACT_FREQ_ON As Long
    Public EXACT_FREQ_INITIATED As Boolean = False
    Public USB_INERFACE_UNPLUGED As Boolean
    Public LOAD_REG_FILE As Boolean
    Public VCO_ADDR_SELECTED_VCO_DIV As Double

    'EXACT_FREQ_FORM
    Public SINGLE_ENDED_WIDE_BAND As Boolean = True
    ''' <summary>
    ''' Read_Register_File fills slots 0, 1 and 2 with the hex text of register 5 words whose bits 3
    ''' to 6 equal 2, 3 and 7; e.g. data &amp;H18 gives (&amp;H18 &gt;&gt; 3) And &amp;HF = 3, so
    ''' slot 1 becomes "18".
    ''' </summary>
    Public GLB_VCO_DISPLAY_REG_CONTENT(2) As String

    ''' <summary>
    ''' Holds the data of the latest history record at any address, with comments recording 0, and
    ''' is not updated while DISABLE_RW_REGS_HISTORY is True.
    ''' </summary>
    Public GLB_REG5_CONTENT As Long            'This Reg5 Update is done within put_history_record
    ''' <summary>
    ''' Set only after every line of a file is written; a wrong revision or an unparsable line
    ''' returns first and leaves the old value.
    ''' </summary>
    Public GLB_REG_FILE_LOADED As Boolean      'TRUE as soon as REG FILE is Loaded via Load_RegFile_cmd
    '******************************************************************************************************************************
    Public REF_PRESCALER As Long

    'Chip Info Variables & Defs
    Structure CHIP_INFO_STRUCTURE
        Dim CHIP_ID As String
        Dim GUI_FORM As String
        Dim PROD_ID As String
        Dim PROD_CLASS As Byte
        Dim INTERNAL_VCO_DIVIDER As Byte
        Dim CHIP_EN_RSTB_PIN As Byte
        Dim REGSET As Byte
        Dim COMMENT As String
        Dim DIAGRAM_ID As String
        Dim CHIP_SPECIAL_GENERIC As String
        Dim REGS_NUMBER As Long
        Dim MIN_VCODIV_RATIO As Byte
        Dim TAG As String
        Dim BUILTIN_VCO_TO_OUT_DIVIDER As String
        Dim BUILTIN_VCO_TO_PS_DIVIDER As String
        Dim BUILTIN_VCO_INTERNAL_DIVIDER As String
        Dim EXACT_FREQ_BIT_SIZE As Long
        Dim GAIN_DIVIDER_REG As Long
    End Structure
    Public CURRENT_CHIP_INFO As CHIP_INFO_STRUCTURE
    Public Exact_Freq_Manual_Mode As Boolean = False
    Public Exact_Freq_Ch_Spacing_Mode As Boolean = False
    Public Exact_Freq_Abs_Freq_Mode As Boolean = False

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Stores the cursor's distance from the given left and top corner and raises drag, which
    ''' MouseMove checks and MouseUp clears.
    ''' </summary>
    Sub MouseDown(ByRef left As Integer, ByRef Top As Integer)
        mousex = System.Windows.Forms.Cursor.Position.X - left
        mousey = System.Windows.Forms.Cursor.Position.Y - Top
        drag = True
    End Sub

    Sub MouseMove(ByRef mousey As Integer, ByRef mousex As Integer)
        If drag Then
            Dim y As Integer = System.Windows.Forms.Cursor.Position.Y - mousey
            Dim x As Integer = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MouseUp(ByRef left As Integer, ByRef Top As Integer)
        drag = False
    End Sub


End Module
