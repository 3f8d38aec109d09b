' Defines a value-type record holding two strings and one double.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module UNITS
	
    Public Structure Unit_record
        ''' <summary>
        ''' Dim fields in a Structure are public by default.
        ''' </summary>
        Dim SF As String
		Dim LF As String
		Dim SC As Double
    End Structure
	
	
	
End Module
