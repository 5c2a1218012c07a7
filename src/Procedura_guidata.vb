' Declares the fields of a Windows Forms form whose class is split across partial files. The
' fields are WithEvents controls for numbered input sets 1 to 8, a serial object and a Modbus
' object, string keys naming stored settings, and integer and flag fields holding state. No
' methods appear here, so every field is reachable from the class's other partial files and lives
' exactly as long as the form instance. Field initializers run when the form is constructed,
' before any form event; these include New clsSeriale, New clsModbus and all key strings. Arrays
' declared without a size stay Nothing until some code assigns them.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Imports Controlli
Imports Controlli.clsSeriale
Imports Controlli.clsModbus
Imports Controlli.clsTX_command

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets any Handles clause in the class hook these controls. Assigning a
    ''' different control to one of these fields moves its handlers to the new object and detaches
    ''' them from the old one.
    ''' </summary>
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGuastoSensore4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sets 2 and 3 each pair a DratefenGroupBox with two picture boxes and two text boxes carrying
    ''' the same digit, so code that addresses a set by number must keep those digit suffixes in
    ''' step.
    ''' </summary>
    Friend WithEvents gboxTestConf3 As EasyZ8TC.DratefenGroupBox
    Friend WithEvents PictureBoxGuastoCanale3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGiuntofreddo3 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMisuraFloat3 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGuastoSensore3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents gboxTestConf2 As EasyZ8TC.DratefenGroupBox
    Friend WithEvents PictureBoxGuastoCanale2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGiuntofreddo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMisuraFloat2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGuastoSensore2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_versione As System.Windows.Forms.Label
    ''' <summary>
    ''' The eight mV combo boxes are declared out of numeric order, and nothing here ties a box to
    ''' its channel except the digit in its name.
    ''' </summary>
    Friend WithEvents ComboBoxTipo2_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo1_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo4_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo3_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo6_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo5_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo8_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo7_mV As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' cult, mode and flag_test_configurazione start as Nothing, 0 and False until other code sets
    ''' them.
    ''' </summary>
    Private cult As String

    Private mode As Integer

    Private flag_test_configurazione As Boolean

    Public inifile As String
    ' Seriale Modbus
    Private mCom As New clsSeriale
    Private mRtu As New clsModbus
    ''' <summary>
    ''' tabs is Nothing until assigned, so indexing it before then throws NullReferenceException.
    ''' </summary>
    Private tabs() As TabPage

    Private stato As Integer
    ''' <summary>
    ''' When the form is created, ricautComs is Nothing and the other ricaut integers are 0.
    ''' </summary>
    Private ricautComs() As String
    Private ricautIndCom As Integer
    Private ricautBaud As Integer
    Private ricautParity As Integer
    Private ricautAddr As Integer

    ''' <summary>
    ''' sezMain and the Key strings are instance fields, not Const, so any code in the class can
    ''' reassign them at run time.
    ''' </summary>
    Private sezMain As String = "CONFIGURATION"
    ''' <summary>
    ''' Each of these strings is the stored name for one setting. Type, enable, fail action and
    ''' KeyFailValue keys have one field per channel. Unit, compensation and filter keys have one
    ''' field per channel pair, like their combo boxes. Renaming the value held in a key stops saved
    ''' configurations that use the old name from loading into that setting.
    ''' </summary>
    Private KeyInputType1 As String = "INPUT TYPE 1"
    Private KeyInputType2 As String = "INPUT TYPE 2"
    Private KeyInputType3 As String = "INPUT TYPE 3"
    Private KeyInputType4 As String = "INPUT TYPE 4"
    Private KeyInputType5 As String = "INPUT TYPE 5"
    Private KeyInputType6 As String = "INPUT TYPE 6"
    Private KeyInputType7 As String = "INPUT TYPE 7"
    Private KeyInputType8 As String = "INPUT TYPE 8"
    Private KeyUnit1_2 As String = "UNIT 1_2"
    Private KeyUnit3_4 As String = "UNIT 3_4"
    Private KeyUnit5_6 As String = "UNIT 5_6"
    Private KeyUnit7_8 As String = "UNIT 7_8"
    Private KeyCompensation1_2 As String = "COMPENSATION 1_2"
    Private KeyCompensation3_4 As String = "COMPENSATION 3_4"
    Private KeyCompensation5_6 As String = "COMPENSATION 5_6"
    Private KeyCompensation7_8 As String = "COMPENSATION 7_8"
    ''' <summary>
    ''' KeyFrequency is a single key with no channel or pair suffix, unlike the keys around it.
    ''' </summary>
    Private KeyFrequency As String = "FREQUENCY"
    Private KeyFilter1_2 As String = "FILTER 1_2"
    Private KeyFilter3_4 As String = "FILTER 3_4"
    Private KeyFilter5_6 As String = "FILTER 5_6"
    Private KeyFilter7_8 As String = "FILTER 7_8"

    Private KeyEnable1 As String = "ENABLE 1"
    Private KeyEnable2 As String = "ENABLE 2"
    Private KeyEnable3 As String = "ENABLE 3"
    Private KeyEnable4 As String = "ENABLE 4"
    Private KeyEnable5 As String = "ENABLE 5"
    Private KeyEnable6 As String = "ENABLE 6"
    Private KeyEnable7 As String = "ENABLE 7"
    Private KeyEnable8 As String = "ENABLE 8"

    Private KeyFailAction1 As String = "FAIL ACTION 1"
    Private KeyFailAction2 As String = "FAIL ACTION 2"
    Private KeyFailAction3 As String = "FAIL ACTION 3"
    Private KeyFailAction4 As String = "FAIL ACTION 4"
    Private KeyFailAction5 As String = "FAIL ACTION 5"
    Private KeyFailAction6 As String = "FAIL ACTION 6"
    Private KeyFailAction7 As String = "FAIL ACTION 7"
    Private KeyFailAction8 As String = "FAIL ACTION 8"

    Private KeyFailValue1 As String = "FAIL VALUE 1"
    Private KeyFailValue2 As String = "FAIL VALUE 2"
    Private KeyFailValue3 As String = "FAIL VALUE 3"
    Private KeyFailValue4 As String = "FAIL VALUE 4"
    Private KeyFailValue5 As String = "FAIL VALUE 5"
    Private KeyFailValue6 As String = "FAIL VALUE 6"
    Private KeyFailValue7 As String = "FAIL VALUE 7"
    Private KeyFailValue8 As String = "FAIL VALUE 8"

    ''' <summary>
    ''' KeyFloatingPointType is likewise one key for the whole form rather than one per channel.
    ''' </summary>
    Private KeyFloatingPointType As String = "FLOATING POINT TYPE"
    ''' <summary>
    ''' These five Modbus keys use a lowercase key prefix but are ordinary string fields like the
    ''' ones above.
    ''' </summary>
    Private keyModConfiguration As String = "MODBUS CONFIGURATION"
    Private keyModAddr As String = "MODBUS ADDRESS"
    Private keyModBaud As String = "MODBUS BAUD"
    Private keyModParity As String = "MODBUS PARITY"
    Private keyModResponse As String = "MODBUS RESPONSE DELAY"

    ''' <summary>
    ''' VALIs is Nothing until assigned, and dimVALIS is a separate Integer that nothing here keeps
    ''' equal to VALIs.Length.
    ''' </summary>
    Private VALIs() As Integer
    Private dimVALIS As Integer

    Private wkdir As String
    ''' <summary>
    ''' Enable1 through Enable8 start at 0, one per index, matching the numbering of the KeyEnable
    ''' strings.
    ''' </summary>
    Private Enable1 As Integer
    Private Enable2 As Integer
    Private Enable3 As Integer
    Private Enable4 As Integer
    Private Enable5 As Integer
    Private Enable6 As Integer
    Private Enable7 As Integer
    Private Enable8 As Integer

    ''' <summary>
    ''' ra_index indexes ra_values and must stay below its Length.
    ''' </summary>
    Private ra_values() As String = {"4,0,1-3", "3,0,1-3"}
    ''' <summary>
    ''' ra_values holds two entries, so the only valid ra_index values are 0 and 1, and the 0 it
    ''' starts with is valid.
    ''' </summary>
    Private ra_index As Integer
    ''' <summary>
    ''' ra_addr, ra_addr_max, ra_total and ra_tent start at 0, and ra_newAddr starts at False.
    ''' </summary>
    Private ra_addr As Integer
    Private ra_addr_max As Integer
    Private ra_total As Integer
    Private ra_tent As Integer
    Private ra_newAddr As Boolean

    ''' <summary>
    ''' offline starts False and fw starts 0 until other code sets them.
    ''' </summary>
    Private offline As Boolean
    Private fw As Integer

End Class
