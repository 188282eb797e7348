' Declares four value-type records for a birthday list, covering a person's name, date and contact
' fields, file and bounds values, and counters; the module defines types only and keeps no state.
Option Strict Off
Option Explicit On
Module Birthdays
    Public Structure BirthWithApplication

        ''' <summary>
        ''' Only this structure is Public, so it is visible outside the assembly, while the other
        ''' three keep the default Friend access.
        ''' </summary>
        Public Name As String

    End Structure

    '
    ' Personal Information
    '
    Structure BirthdaysData
        ''' <summary>
        ''' Every field is a String, so the month number, day and year get no numeric check here.
        ''' </summary>
        Dim Name_First As String
        Dim Name_Last As String
        Dim Name_Organization As String
        Dim Name_IO As String
        ' First Field
        '
        Dim DateMonth_Name As String
        Dim DateMonth_Number As String
        Dim DateDay As String
        Dim DateYear As String
        Dim DateAD As String
        Dim DisplayType As String
        Dim Contact_Street As String
        Dim Contact_City As String
        Dim Contact_State As String
        Dim Contact_Email As String
        Dim Contact_Phone1 As String
        Dim Contact_Phone2 As String
        Dim Display As String
        Dim Contact_Zip As String
    End Structure

    '
    ' Values that are used for debugging.
    '
    Structure BirthdaysDiagnostics    ' Program Variables
        Dim File_01 As String
        Dim FileBackup As String
        Dim Buffer As String
        Dim Index As Double


        ' Debugging Variables
        Const LastDataField As Double = 18
        ''' <summary>
        ''' Const members of a structure are shared, so these limits are read through the type name,
        ''' not per instance.
        ''' </summary>
        Const LastFillerField As Double = 25
        '
        Dim LBound As Double
        Const UBoundMax As Double = 99
        Dim UBound As Double
        Dim ProgBarLoadData As String
        Dim ProgBarSaveData As String
    End Structure

    '
    ' Program Counters
    '

    Structure BirthdaysProfile
        '
        Dim LoadData As Double
        Dim SaveData As Double
        Dim DeleteData As Double
        Dim DeleteRecord As Double
        '

        Dim Buffer As String

        '
    End Structure

End Module
