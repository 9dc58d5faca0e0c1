Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DRV8824EVM
    Inherits System.Windows.Forms.Form

    'receive buffer
    Dim DataReceived As Boolean
    ''' <summary>
    ''' In VB the (3) is an upper bound, so this holds four values at indices 0 to 3; RecBufferIndex
    ''' must stay below 4 whenever it indexes this array.
    ''' </summary>
    Dim ReceptionBuffer(3) As Long
    Dim RecBufferIndex As Integer

    Dim DataReceiveTimeOut As Integer
    Dim DataReceiveState As String

    'Transmit buffer
    Dim TransmissionBuffer(4) As Byte


    ' DRV8824 AUTOMATIC SINE WAVE Variables
    Dim AutoSineIndex As Integer
    Dim PulsesPerSecond As Long
    Dim AutoSineIncrease As Integer
    Dim MicroStepDegrees As Integer


    'I2C Communication commands
    Const WRITE_I2C As Integer = 0
    Const READ_I2C As Integer = 1

    'GPIO Commands
    Const GPIO_DIR As Integer = 2
    Const WRITE_GPIO As Integer = 3
    Const READ_GPIO As Integer = 4

    'ADC and DAC Commands
    Const DAC0_UPDATE As Integer = 5
    Const DAC1_UPDATE As Integer = 6

    Const CONFIG_ADC0 As Integer = 7
    Const CONFIG_ADC1 As Integer = 8
    Const READ_ADC0 As Integer = 9
    Const READ_ADC1 As Integer = 10

    'PWM commands
    Const ENABLE_PWM As Integer = 11
    Const DISABLE_PWM As Integer = 12
    Const UPDATE_PWM As Integer = 13

    'Timer Commands
    Const SET_TMR_OUT As Integer = 14
    Const PULSE_TMR As Integer = 15
    Const FREQ_TMR As Integer = 16
    Const FREQ_TMR_STOP As Integer = 17

    '16 bit PWM
    Const PWM16SETUP As Integer = 20

    'Replace a button with a GPIO. (Reset, top button from slide switched, Crystal 24MHz button)
    Const GPIO_TIMER As Integer = 21

    'SPI - Replace a button with a GPIO
    Const SPI_GPIO As Integer = 22

    'Stepper control commands
    Const STEPPER_START As Integer = 23
    ''' <summary>
    ''' These codes go to the board as command bytes, so each value must stay exactly as it is;
    ''' changing a number changes which command the board receives.
    ''' </summary>
    Const STEPPER_STOP As Integer = 24
    Const STEPPER_SPEED As Integer = 25
    Const MOVE_STEPS As Integer = 26

    'SPI communication commands
    Const UNIVERSAL_SPI As Integer = 66
    ''' <summary>
    ''' Like the other command codes, these two values are part of what is sent over the serial link
    ''' and must not be renumbered.
    ''' </summary>
    Const MICROSTEP_8812 As Integer = 80
    Const MICROSTEP_8824 As Integer = 81

    'Enhanced Commands...
    Const READ_MEM As Integer = 224
    Const WRITE_MEM As Integer = 225
    Const GET_FW_REV As Integer = 240
    Const RESET_MCU As Integer = 241
    Const SHOW_CLKS As Integer = 242

    Const FormFullHeight As Integer = 10800
    Const FormHideHeight As Integer = 8800
    Const FormWidth As Integer = 14800

    Const CUSTOMER_VERSION As Boolean = False
    ''' <summary>
    ''' &amp;H80 is 128, bit 7 of a byte.
    ''' </summary>
    Const READ_NIBBLE As Integer = &H80

    Dim InitComplete As Boolean


    Dim CommError As Boolean
    ''' <summary>
    ''' Five bytes at indices 0 to 4, the same length as TransmissionBuffer, whose (4) is likewise
    ''' an upper bound rather than a count.
    ''' </summary>
    Dim newMsg As Byte() = {0, 0, 0, 0, 0}
    ''' <summary>
    ''' Three bytes at indices 0 to 2, one fewer than ReceptionBuffer holds.
    ''' </summary>
    Dim buffer As Byte() = {0, 0, 0}
    ''' <summary>
    ''' RSENSE is Public, so code outside this form can read it and change it.
    ''' </summary>
    Public RSENSE As Integer = 100

    ''' <summary>
    ''' InitializeComponent creates every control below; until it returns those fields are Nothing,
    ''' so no code may use a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component list
        ' throws.
        Try
            ' The component list is released only when disposing is True, meaning Dispose was
            ' called explicitly and the finalizer is not running.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
End Class
