' Declares the fields of a Windows Forms form: its controls as Friend WithEvents fields, then a
' region of instance state made of strings, string arrays, label arrays, number fields and string
' lists. Because the controls are WithEvents, handlers written with a Handles clause follow a
' field when it is assigned a new control, and detach when it is set to Nothing. None of the
' arrays or lists in the region is created with New, so each stays Nothing until code assigns it,
' and the number fields start at zero. Option Explicit On means every variable used by this class
' must be declared.
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Labels mostly come in LblC_ and LblV_ pairs with the same suffix, such as LblC_23 and
    ''' LblV_23. LblV_311 and LblV_314 to LblV_318 have no LblC_ partner, and the LblC_4x and
    ''' LblC_8x labels have no LblV_ partner.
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
    ''' <summary>
    ''' The 3x labels form ten LblC_/LblV_ pairs, numbered 31 to 310. Sorted as text, LblV_310 comes
    ''' right after LblV_31, not after LblV_39, so code that orders these controls by Name gets that
    ''' sequence.
    ''' </summary>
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
    ''' <summary>
    ''' The ListBox and Lbl_Alarm fields share the numbers 1, 4 and 5, while Alarms1Str to
    ''' Alarms5Str below cover every number from 1 to 5.
    ''' </summary>
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm5 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    ''' <summary>
    ''' Five Pic_Input PictureBoxes are declared beside Panel_Input, against six Pic_Output ones
    ''' beside Panel_Output.
    ''' </summary>
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' LblC_41 to LblC_45 plus LblC_411 make six labels in this series, none with a matching LblV_
    ''' field.
    ''' </summary>
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_411 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' There are twelve buttons named Btn_ plus two digits. The first digit runs from 1 to 6 and
    ''' the second is 1 or 2, so each first digit has exactly two buttons, for example Btn_41 and
    ''' Btn_42.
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
    ''' <summary>
    ''' LblC_81 to LblC_86 are six labels, the same count as the Pic_Output1 to Pic_Output6 boxes.
    ''' </summary>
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
    ''' A Windows Forms Timer raises Tick on the thread running the form's message loop, so a Tick
    ''' handler can write to these labels without Control.Invoke. A handler that runs longer than
    ''' the interval delays the next Tick instead of running alongside it.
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
    ''' PictureBox1 to PictureBox14 are fourteen boxes, declared out of numeric order.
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
    ''' One ToolTip instance can give text to any number of controls through SetToolTip, so a single
    ''' field is enough for the whole form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblV_315 As System.Windows.Forms.Label
    Friend WithEvents LblV_311 As System.Windows.Forms.Label
    Friend WithEvents LblV_318 As System.Windows.Forms.Label
    Friend WithEvents LblV_314 As System.Windows.Forms.Label
    Friend WithEvents LblV_316 As System.Windows.Forms.Label
    Friend WithEvents LblV_317 As System.Windows.Forms.Label

#Region ""
    ''' <summary>
    ''' A class-level Dim is Private. This field starts as Nothing: the &amp; operator and Len treat
    ''' that as an empty string, but calling .Length on it throws NullReferenceException.
    ''' </summary>
    Dim tmpStr As String
    ''' <summary>
    ''' This stays Nothing until it is assigned or ReDim'd. After a ReDim each element is Nothing
    ''' until a Label is stored in it, so reading lbs(i).Text before filling it throws.
    ''' </summary>
    Dim lbs() As Label
    ''' <summary>
    ''' The five alarm string arrays are Public instance fields. Any code holding this form can read
    ''' them, or replace them, and each Frm_GensState instance has its own set.
    ''' </summary>
    Public Alarms1Str() As String
    Public Alarms2Str() As String
    Public Alarms3Str() As String
    Public Alarms4Str() As String
    Public Alarms5Str() As String
    ''' <summary>
    ''' These private arrays are Nothing until assigned. UBound or a For Each over one of them
    ''' before assignment throws, rather than acting on an empty array.
    ''' </summary>
    Dim ConfigSensorStr() As String
    Dim InputStr() As String
    Dim OutputStr() As String
    Dim WHStr() As String
    Dim AlarmLbl() As String
    Dim FlexibleFlowUnit As String
    ''' <summary>
    ''' UShort holds 0 to 65535. With Visual Basic's default overflow checking, storing -1 or 70000
    ''' here throws OverflowException instead of wrapping.
    ''' </summary>
    Dim FlowUnit As UShort
    ''' <summary>
    ''' This starts at 0. Dividing by it with / gives a Double, so 5 / Capacity gives Infinity and 0
    ''' / Capacity gives NaN, while 5 \ Capacity throws DivideByZeroException.
    ''' </summary>
    Dim Capacity As Integer
    ''' <summary>
    ''' The three lists are declared without New, so each is Nothing until created, and calling Add
    ''' or Count on one first throws NullReferenceException.
    ''' </summary>
    Dim ListShutDown As List(Of String)
    Dim ListAlarm As List(Of String)
    Dim ListZhiShi As List(Of String)
#End Region

End Class
