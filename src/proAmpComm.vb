' Declares the field state of a Windows Forms form: string buffers, a log file handle, integer
' settings named for amplifier parameters, copy/paste state, and arrays that group the form's
' combo boxes, up-down controls, check boxes, buttons and radio buttons.
Imports System
Imports System.IO.Ports
Imports System.Net.Sockets
Imports Microsoft.VisualBasic
Imports System.Threading
Imports Microsoft.VisualBasic.ControlChars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class proAmpComm
    Inherits System.Windows.Forms.Form

    Private Instring As String
    Private OutputString As String

    Private Temp As String
    ''' <summary>
    ''' Typed as Object, so any value can be stored here and calls on it are late-bound.
    ''' </summary>
    Private dataFileName As Object
    Private hLogFile As Integer

    Private MixNo As Integer
    Private channel As Integer
    Private gain As Integer
    Private hp_pos As Integer
    Private hp_neg As Integer
    Private lo_pass As Integer
    Private notch As Integer
    Private offset As Integer
    Private audio As Integer
    Private max_mV_offset As Integer
    Private min_mV_offset As Integer

    'Copy Paste function variables.
    Private channel_to_copy As Integer
    Private end_milliseconds As Boolean


    ''' <summary>
    ''' Each array is declared without a size and must be created before indexing, or access throws
    ''' a NullReferenceException.
    ''' </summary>
    Private GainCombos() As ComboBox
    Private InPosCombos() As ComboBox
    Private InNegCombos() As ComboBox
    Private LPCombos() As ComboBox
    Private NotchCombos() As ComboBox
    Private OffsetUpDns() As NumericUpDown
    Private PasteCheckBoxes() As CheckBox
    Private ZeroButtons() As Button
    Private CopyRadioBtns() As RadioButton
    Private Audio1RadioBtns() As RadioButton
    Private Audio2RadioBtns() As RadioButton

    ''' <summary>
    ''' Designer container for the form's components; it stays Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
