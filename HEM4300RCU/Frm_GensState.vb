' Declares the controls and working state of a Windows Forms window: many LblC_ and LblV_ labels,
' numbered group boxes and panels, five Pic_Input and six Pic_Output picture boxes, twelve
' buttons, three list boxes, fourteen numbered picture boxes, a timer and a tooltip. Every control
' field is Friend WithEvents, so any code in the same assembly can reach it, and methods with a
' Handles clause stay attached when a control is assigned. The region at the end holds string
' arrays, lists and scalar fields that live as long as the form instance; only the five Alarms
' arrays are Public. The Imports lets this partial class use members of SmartGenHEM.HEM_4000
' without qualifying them.
Imports SmartGenHEM.HEM_4000

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this IContainer are disposed when the container itself is disposed, so
    ''' non-visual parts such as a timer or tooltip can be released with it instead of one by one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control to it detaches Handles-bound
    ''' methods from the old object and attaches them to the new one; setting a field to Nothing
    ''' silently stops those handlers firing.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The order of these declarations has no effect on where a label appears or how it stacks;
    ''' placement comes from each control's properties and from the order it is added to its
    ''' parent's Controls collection.
    ''' </summary>
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_36 As System.Windows.Forms.Label
    Friend WithEvents LblV_35 As System.Windows.Forms.Label
    Friend WithEvents LblV_34 As System.Windows.Forms.Label
    Friend WithEvents LblV_32 As System.Windows.Forms.Label
    Friend WithEvents LblV_33 As System.Windows.Forms.Label
    Friend WithEvents LblV_37 As System.Windows.Forms.Label
    Friend WithEvents LblV_310 As System.Windows.Forms.Label
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_38 As System.Windows.Forms.Label
    Friend WithEvents LblV_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_38 As System.Windows.Forms.Label
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents LblC_33 As System.Windows.Forms.Label
    Friend WithEvents LblC_37 As System.Windows.Forms.Label
    Friend WithEvents LblC_310 As System.Windows.Forms.Label
    Friend WithEvents LblC_32 As System.Windows.Forms.Label
    Friend WithEvents LblC_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_34 As System.Windows.Forms.Label
    Friend WithEvents LblC_36 As System.Windows.Forms.Label
    Friend WithEvents LblC_35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Only Lbl_Alarm1, Lbl_Alarm4 and Lbl_Alarm5 are declared, so any code indexing alarm labels
    ''' by number must not assume that Lbl_Alarm2 or Lbl_Alarm3 exists.
    ''' </summary>
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm5 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_411 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The twelve buttons follow the pattern Btn_xy with x from 1 to 6 and y from 1 to 2, declared
    ''' here from Btn_62 down to Btn_11.
    ''' </summary>
    Friend WithEvents Btn_62 As System.Windows.Forms.Button
    Friend WithEvents Btn_52 As System.Windows.Forms.Button
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents Btn_32 As System.Windows.Forms.Button
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents Btn_61 As System.Windows.Forms.Button
    Friend WithEvents Btn_51 As System.Windows.Forms.Button
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents Btn_31 As System.Windows.Forms.Button
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents Panel_Output As System.Windows.Forms.Panel
    Friend WithEvents Pic_Output1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output6 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_86 As System.Windows.Forms.Label
    Friend WithEvents LblC_85 As System.Windows.Forms.Label
    Friend WithEvents LblC_84 As System.Windows.Forms.Label
    Friend WithEvents LblC_83 As System.Windows.Forms.Label
    Friend WithEvents LblC_81 As System.Windows.Forms.Label
    Friend WithEvents LblC_82 As System.Windows.Forms.Label
    Friend WithEvents Pic_Start As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_Start As System.Windows.Forms.Label
    Friend WithEvents LblC_53 As System.Windows.Forms.Label
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_53 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_20 As System.Windows.Forms.Label
    Friend WithEvents LblV_20 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so a
    ''' handler can update these labels and lists directly without Invoke, but a slow handler also
    ''' freezes the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    Friend WithEvents LblC_25 As System.Windows.Forms.Label
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_25 As System.Windows.Forms.Label
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_112 As System.Windows.Forms.Label
    Friend WithEvents LblC_111 As System.Windows.Forms.Label
    Friend WithEvents LblV_112 As System.Windows.Forms.Label
    Friend WithEvents LblV_111 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PictureBox1 through PictureBox14 form a numbered set of fourteen, declared out of order
    ''' here, so any loop over them must build the sequence itself.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' One ToolTip component can serve every control on the form, because the tip text is stored
    ''' per control through SetToolTip rather than on the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblV_315 As System.Windows.Forms.Label
    Friend WithEvents LblV_311 As System.Windows.Forms.Label
    Friend WithEvents LblV_318 As System.Windows.Forms.Label
    Friend WithEvents LblV_314 As System.Windows.Forms.Label
    Friend WithEvents LblV_316 As System.Windows.Forms.Label
    Friend WithEvents LblV_317 As System.Windows.Forms.Label

#Region "定义全局变量"
    ''' <summary>
    ''' The trailing $ makes each of these a String array, sized like the 21-entry lists the timer
    ''' compares it with. Being Public, they can be filled or replaced from outside this form.
    ''' </summary>
    Public Alarms1Str$(20)
    Public Alarms2Str$(20)
    Public Alarms3Str$(20)
    Public Alarms4Str$(20)
    Public Alarms5Str$(20)
    ''' <summary>
    ''' These use the same $ String-array form as the Public arrays above but are Private, so only
    ''' this class can fill them. Each holds the captions Frm_GensState_Load copies into it.
    ''' </summary>
    Private ConfigSensorStr$(5)
    ''' <summary>
    ''' An upper bound of 4 gives five slots, indices 0 to 4, matching the count of Pic_Input1
    ''' through Pic_Input5; index 5 would throw IndexOutOfRangeException.
    ''' </summary>
    Private InputStr$(4)
    ''' <summary>
    ''' An upper bound of 5 gives six slots, indices 0 to 5, matching the count of Pic_Output1
    ''' through Pic_Output6.
    ''' </summary>
    Private OutputStr$(5)
    ''' <summary>
    ''' An upper bound of 14 gives fifteen slots, indices 0 to 14.
    ''' </summary>
    Private WHStr$(14)
    ''' <summary>
    ''' An upper bound of 4 gives five slots even though only three Lbl_Alarm labels are declared.
    ''' </summary>
    Private AlarmLbl$(4)

    ''' <summary>
    ''' A String field starts as Nothing until assigned, so reading its Length or calling its
    ''' methods before assignment throws NullReferenceException.
    ''' </summary>
    Private FlexibleFlowUnit As String
    ''' <summary>
    ''' UShort holds 0 to 65535 and starts at 0; assigning a negative or larger value raises
    ''' OverflowException under Visual Basic's default checked conversions.
    ''' </summary>
    Private FlowUnit As UShort
    ''' <summary>
    ''' The % type character makes Capacity an Integer, starting at 0.
    ''' </summary>
    Private Capacity%

    ''' <summary>
    ''' These lists are created by field initializers when the form is constructed, so they are
    ''' never Nothing and start empty; entries accumulate across calls unless some code clears them.
    ''' </summary>
    Private ListShutDown As New List(Of String)
    Private ListAlarm As New List(Of String)
    Private ListZhiShi As New List(Of String)

    ''' <summary>
    ''' As a field rather than a local, tmpStr keeps its last value between calls, so any method
    ''' that reads it without first assigning it sees whatever another method left there.
    ''' </summary>
    Private tmpStr As String
#End Region

End Class
