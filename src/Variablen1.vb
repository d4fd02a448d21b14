''' <summary>
''' Holds state shared across the whole program as public module fields, which any form can use
''' without qualification. Rmw and Rmw1 are declared with upper bounds of 180 and 60, so they have
''' 181 and 61 elements, and the save routine writes Rmw1 indexes 0 through 60. The _out strings,
''' Seil_out, Draht_out, Haken_out and the date are written by that routine one per line in a fixed
''' order, so adding a field means updating that sequence too. Strings that are never assigned stay
''' Nothing and are saved as empty lines. Verzeichnis sets the folder where the save dialog opens.
''' </summary>
Module Variablen1
    Public Const TypNumCity As Integer = 2510
    Public SerNum As String
    Public TypNum As Integer
    Public LizenzMerker1 As String
    Public LizenzMerker As String
    Public Lizenzdatei As String = "C:\ROPO-CHECK100\Lizenz.ini"
    Public Auto As Boolean
    Public Hand As Boolean
    Public Verzeichnis As String
    Public VerzLogo As String
    Public LogoBild As System.Drawing.Image
    Public c As Integer = 0
    Public dd As Integer = 0
    Public Messwert As Integer
    Public Messwert1 As Integer
    Public Merker As Boolean = False
    Public Rmw(180) As Integer
    Public Rmw1(60) As Integer
    Public Kurve1Zeit As Integer = 60
    Public Kurve1Wert As Integer = 100

    Public DatumSystem As String
    Public DatumPruefung As String



    Public opt1_01_out As String
    Public opt1_03_out As String
    Public opt1_05_out As String

    Public opt2_01_out As String
    Public opt2_03_out As String
    Public opt2_05_out As String
    Public opt2_07_out As String
    Public opt2_09_out As String
    Public opt2_11_out As String

    Public opt3_01_out As String
    Public opt3_03_out As String

    Public opt4_01_out As String
    Public opt4_03_out As String
    Public opt4_05_out As String
    Public opt4_07_out As String
    Public opt4_09_out As String
    Public opt4_11_out As String
    Public opt4_13_out As String
    Public opt4_15_out As String

    Public opt5_01_out As String
    Public opt5_03_out As String
    Public opt5_05_out As String
    Public opt5_07_out As String
    Public opt5_09_out As String
    Public opt5_11_out As String
    Public opt5_13_out As String
    Public opt5_15_out As String
    Public opt5_17_out As String
    Public opt5_19_out As String
    Public opt5_21_out As String
    Public opt5_23_out As String
    Public opt5_25_out As String
    Public opt5_27_out As String

    Public Seil_out As String
    Public Draht_out As String

    Public opt6_01_out As String
    Public opt6_03_out As String
    Public opt6_05_out As String
    Public opt6_07_out As String
    Public opt6_09_out As String

    Public Haken_out As String

    Public opt7_01_out As String

    Public txt8_01_out As String
    Public txt8_02_out As String
    Public txt8_03_out As String
    Public txt8_04_out As String

    Public PruefText_out As String

    Public opt0_01_out As String
    Public Mangel_out As String

End Module
