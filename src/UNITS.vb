' Declares the program's shared state as Public fields of a Module, so each field exists once for
' the whole program and is visible to all its code without an instance. Every field starts at its
' type's default (False, 0 or Nothing) until some code assigns it. Option Strict Off lets the many
' fields typed As Object be used through late binding and implicit conversions. The arrays get
' fixed bounds here, so an index past those bounds raises an IndexOutOfRangeException.
Option Strict Off
Option Explicit On

Partial Module UNITS
    Public User_Organization As String
    Public User_Name As String
    Public Serial_Number As String
    Public Access_Type As String
    Public MotherboardID As String
    Public LicenseKey As String
    Public LicenseKeyIsValid As Boolean
    ''' <summary>
    ''' A Date that is never assigned holds its default, midnight on 1 January of year 1.
    ''' </summary>
    Public DemoInstallDate As Date
    Public Remaining_Days As Long
    Public Loadflag As Long
    Public KeyIsDown As Boolean
    Public Result As Double
    Public Sharestop As Object
    Public shiftval As Object
    Public Quant As Object
    Public Access_Denied As Object
    Public Shareperiod As Object
    Public FirstLoad As Object
    Public Cur_update As Object
    Public Custom_datafile As Object
    Public Settingsfile As Object
    Public Savedecision As Object
    Public Destfile As Object
    Public Initload As Object
    Public Firstdate As Object
    Public Calculation_Sheet_Changed As Object
    Public Calculation_File As Object
    Public CalcsheetIsLoaded As Object
    Public Sindex As Object
    Public Newfulname As Object
    Public Newscale As Object
    Public Confulname As Object
    Public Dirtyfile As Object
    Public Delobject As Object
    Public Subtodel As Object
    Public Conscale As Object
    Public Activeitem As Object
    Public Qindex As Object
    Public Newitem As Object
    Public Constexist As Object
    Public Propexist As Object
    Public Firsttimeflag As Object
    ''' <summary>
    ''' Each bound of 15 is an upper index, so U holds 16 × 16 × 16 = 4096 Unit_record entries,
    ''' indexed 0 to 15 in every dimension.
    ''' </summary>
    Public U(15, 15, 15) As Unit_record
    Public Subj(15) As String
    ''' <summary>
    ''' Gives 16 × 16 = 256 strings, each Nothing until filled.
    ''' </summary>
    Public Cats(15, 15) As String
    Public Numberval(15) As Double
    Public UnitValueText(15) As Object
    ''' <summary>
    ''' A bound of 4 gives 5 × 5 = 25 Doubles per table, indexed 0 to 4, each starting at 0.
    ''' </summary>
    Public Tempscale(4, 4) As Double
    Public Tempoffset(4, 4) As Double
    Public PTOTAL As Object
    Public Filenum As Object
    Public Selectedprop As Long
    Public flag As Object
    Public Lastnum As Object
    Public CustomPos As Object
    Public Quantedited As Object
    Public GeneralSettings As Object
    Public ORG As Object
    Public Originvalue As Object
    Public Subjindex As Long
    Public Catindex As Long
    Public Unitindex As Long
    Public Originindex As Integer
    Public DestinationIndex As Integer 'UnitIndex of the second dropdown
    Public XLocation As Object
    Public YLocation As Object
    Public ConverterHasLoaded As Boolean
    Public CellConversionDone As Boolean

    Public Decim As String
    Public SIOption As Boolean

    Public Startlastoption As Object

    Public decimstr As Object
    Public StartTool As Object
    Public Itemtype As Object
    Public Previous As Object
    Public Label2 As Object
    Public Label4 As String
    Public XPOS1 As Object
    Public Fixed As Object
    ''' <summary>
    ''' Being module fields, j and i each hold one value shared by every routine that uses them
    ''' without declaring its own.
    ''' </summary>
    Public j As Object
    Public Equanumber As Object
    Public Picindex As Object
    Public i As Object
    Public Scientific As Object
    Public XPOS2 As Object
    Public DisplayFormat As String
    Public XPOS3 As Long
    Public Map_file As String
    Public Map_tempfile As String
    Public Position As Long
    Public Lastrecord As Long
    Public Filename As String
    Public CurrentTool As String

    Public Editmode As Boolean
    Public Custom_Flag As Long
    Public DragIndex As Integer
    Public DropIndex As Integer
    Public ClipboardRowIndex As Integer
    Public FontObject As Object
    Public TSepOption As Boolean

    ''' <summary>
    ''' Stays Nothing until a DataTable is assigned, so reading its rows or columns before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Public dtUnits As System.Data.DataTable

    Public FindInProgress As Boolean
End Module
