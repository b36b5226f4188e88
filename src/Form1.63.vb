' Holds 95 parameterless routines, Z970 through Z1064, each of which picks one of two numbered
' sources into the shared field DATAXX and then calls W01. The shared flag DATALESS_cmp decides
' the choice. When it equals 0 the routine takes the DATAX value with its own number, and any
' other value, negative ones included, takes the matching DATALESS value. DATAXX is a single
' shared slot, so each call overwrites what an earlier Z routine put there, and the most recent
' call decides its content. The routines take no arguments and return nothing, and their only
' effects are that assignment and then the W01 call.
Option Explicit On
Imports System
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports evtenor.My.Resources
Imports System.Drawing.Text
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Z970 starts the numbered run. Its number matches the suffix of both sources it can pick,
	''' DATAX970 and DATALESS970, and every later routine keeps that pairing, so a new number needs
	''' both a DATAX and a DATALESS member with that suffix.
	''' </summary>
	Sub Z970()
		' The flag is read on every call rather than stored, so changing DATALESS_cmp between two
		' calls of the same routine switches its source. For example, DATALESS_cmp = 0 assigns
		' DATAX970, while DATALESS_cmp = 2 or -1 assigns DATALESS970.
		If DATALESS_cmp = 0 Then DATAXX = DATAX970 Else DATAXX = DATALESS970
		' W01 runs only after DATAXX has been assigned, so on entry DATAXX already holds the
		' source chosen on the line above. Swapping these two lines would make W01 run while
		' DATAXX still held the previous call's value.
		W01()
	End Sub
	Sub Z971()
		If DATALESS_cmp = 0 Then DATAXX = DATAX971 Else DATAXX = DATALESS971
		W01()
	End Sub
	Sub Z972()
		If DATALESS_cmp = 0 Then DATAXX = DATAX972 Else DATAXX = DATALESS972
		W01()
	End Sub
	Sub Z973()
		If DATALESS_cmp = 0 Then DATAXX = DATAX973 Else DATAXX = DATALESS973
		W01()
	End Sub
	Sub Z974()
		If DATALESS_cmp = 0 Then DATAXX = DATAX974 Else DATAXX = DATALESS974
		W01()
	End Sub
	Sub Z975()
		If DATALESS_cmp = 0 Then DATAXX = DATAX975 Else DATAXX = DATALESS975
		W01()
	End Sub
	Sub Z976()
		If DATALESS_cmp = 0 Then DATAXX = DATAX976 Else DATAXX = DATALESS976
		W01()
	End Sub
	Sub Z977()
		If DATALESS_cmp = 0 Then DATAXX = DATAX977 Else DATAXX = DATALESS977
		W01()
	End Sub
	Sub Z978()
		If DATALESS_cmp = 0 Then DATAXX = DATAX978 Else DATAXX = DATALESS978
		W01()
	End Sub
	Sub Z979()
		If DATALESS_cmp = 0 Then DATAXX = DATAX979 Else DATAXX = DATALESS979
		W01()
	End Sub
	''' <summary>
	''' Same pattern: DATAXX becomes DATAX980 when DATALESS_cmp is 0 and DATALESS980 otherwise. W01
	''' follows in either branch, so no value of the flag skips the call.
	''' </summary>
	Sub Z980()
		If DATALESS_cmp = 0 Then DATAXX = DATAX980 Else DATAXX = DATALESS980
		W01()
	End Sub
	Sub Z981()
		If DATALESS_cmp = 0 Then DATAXX = DATAX981 Else DATAXX = DATALESS981
		W01()
	End Sub
	Sub Z982()
		If DATALESS_cmp = 0 Then DATAXX = DATAX982 Else DATAXX = DATALESS982
		W01()
	End Sub
	Sub Z983()
		If DATALESS_cmp = 0 Then DATAXX = DATAX983 Else DATAXX = DATALESS983
		W01()
	End Sub
	Sub Z984()
		If DATALESS_cmp = 0 Then DATAXX = DATAX984 Else DATAXX = DATALESS984
		W01()
	End Sub
	Sub Z985()
		If DATALESS_cmp = 0 Then DATAXX = DATAX985 Else DATAXX = DATALESS985
		W01()
	End Sub
	Sub Z986()
		If DATALESS_cmp = 0 Then DATAXX = DATAX986 Else DATAXX = DATALESS986
		W01()
	End Sub
	Sub Z987()
		If DATALESS_cmp = 0 Then DATAXX = DATAX987 Else DATAXX = DATALESS987
		W01()
	End Sub
	Sub Z988()
		If DATALESS_cmp = 0 Then DATAXX = DATAX988 Else DATAXX = DATALESS988
		W01()
	End Sub
	Sub Z989()
		If DATALESS_cmp = 0 Then DATAXX = DATAX989 Else DATAXX = DATALESS989
		W01()
	End Sub
	Sub Z990()
		If DATALESS_cmp = 0 Then DATAXX = DATAX990 Else DATAXX = DATALESS990
		W01()
	End Sub
	Sub Z991()
		If DATALESS_cmp = 0 Then DATAXX = DATAX991 Else DATAXX = DATALESS991
		W01()
	End Sub
	Sub Z992()
		If DATALESS_cmp = 0 Then DATAXX = DATAX992 Else DATAXX = DATALESS992
		W01()
	End Sub
	Sub Z993()
		If DATALESS_cmp = 0 Then DATAXX = DATAX993 Else DATAXX = DATALESS993
		W01()
	End Sub
	Sub Z994()
		If DATALESS_cmp = 0 Then DATAXX = DATAX994 Else DATAXX = DATALESS994
		W01()
	End Sub
	Sub Z995()
		If DATALESS_cmp = 0 Then DATAXX = DATAX995 Else DATAXX = DATALESS995
		W01()
	End Sub
	Sub Z996()
		If DATALESS_cmp = 0 Then DATAXX = DATAX996 Else DATAXX = DATALESS996
		W01()
	End Sub
	Sub Z997()
		If DATALESS_cmp = 0 Then DATAXX = DATAX997 Else DATAXX = DATALESS997
		W01()
	End Sub
	Sub Z998()
		If DATALESS_cmp = 0 Then DATAXX = DATAX998 Else DATAXX = DATALESS998
		W01()
	End Sub
	Sub Z999()
		If DATALESS_cmp = 0 Then DATAXX = DATAX999 Else DATAXX = DATALESS999
		W01()
	End Sub
	''' <summary>
	''' The suffix reaches four digits here with no change in the pattern. The routine name,
	''' DATAX1000 and DATALESS1000 must carry the same number, because a mismatched suffix would
	''' pair this routine with another number's data without any error.
	''' </summary>
	Sub Z1000()
		' Traced with DATALESS_cmp = 0: the condition is true, DATAXX receives DATAX1000, the Else
		' part is skipped, and W01 runs. With DATALESS_cmp = 5 the condition is false, and DATAXX
		' receives DATALESS1000 instead.
		If DATALESS_cmp = 0 Then DATAXX = DATAX1000 Else DATAXX = DATALESS1000
		W01()
	End Sub
	Sub Z1001()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1001 Else DATAXX = DATALESS1001
		W01()
	End Sub
	Sub Z1002()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1002 Else DATAXX = DATALESS1002
		W01()
	End Sub
	Sub Z1003()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1003 Else DATAXX = DATALESS1003
		W01()
	End Sub
	Sub Z1004()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1004 Else DATAXX = DATALESS1004
		W01()
	End Sub
	Sub Z1005()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1005 Else DATAXX = DATALESS1005
		W01()
	End Sub
	Sub Z1006()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1006 Else DATAXX = DATALESS1006
		W01()
	End Sub
	Sub Z1007()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1007 Else DATAXX = DATALESS1007
		W01()
	End Sub
	Sub Z1008()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1008 Else DATAXX = DATALESS1008
		W01()
	End Sub
	Sub Z1009()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1009 Else DATAXX = DATALESS1009
		W01()
	End Sub
	Sub Z1010()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1010 Else DATAXX = DATALESS1010
		W01()
	End Sub
	Sub Z1011()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1011 Else DATAXX = DATALESS1011
		W01()
	End Sub
	Sub Z1012()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1012 Else DATAXX = DATALESS1012
		W01()
	End Sub
	Sub Z1013()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1013 Else DATAXX = DATALESS1013
		W01()
	End Sub
	Sub Z1014()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1014 Else DATAXX = DATALESS1014
		W01()
	End Sub
	Sub Z1015()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1015 Else DATAXX = DATALESS1015
		W01()
	End Sub
	Sub Z1016()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1016 Else DATAXX = DATALESS1016
		W01()
	End Sub
	Sub Z1017()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1017 Else DATAXX = DATALESS1017
		W01()
	End Sub
	Sub Z1018()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1018 Else DATAXX = DATALESS1018
		W01()
	End Sub
	Sub Z1019()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1019 Else DATAXX = DATALESS1019
		W01()
	End Sub
	Sub Z1020()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1020 Else DATAXX = DATALESS1020
		W01()
	End Sub
	Sub Z1021()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1021 Else DATAXX = DATALESS1021
		W01()
	End Sub
	Sub Z1022()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1022 Else DATAXX = DATALESS1022
		W01()
	End Sub
	Sub Z1023()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1023 Else DATAXX = DATALESS1023
		W01()
	End Sub
	Sub Z1024()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1024 Else DATAXX = DATALESS1024
		W01()
	End Sub
	Sub Z1025()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1025 Else DATAXX = DATALESS1025
		W01()
	End Sub
	Sub Z1026()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1026 Else DATAXX = DATALESS1026
		W01()
	End Sub
	Sub Z1027()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1027 Else DATAXX = DATALESS1027
		W01()
	End Sub
	Sub Z1028()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1028 Else DATAXX = DATALESS1028
		W01()
	End Sub
	Sub Z1029()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1029 Else DATAXX = DATALESS1029
		W01()
	End Sub
	''' <summary>
	''' Nothing here checks whether the chosen source holds data. Whatever DATAX1030 or DATALESS1030
	''' contains, an empty or default value included, is assigned to DATAXX as is before W01 runs.
	''' </summary>
	Sub Z1030()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1030 Else DATAXX = DATALESS1030
		W01()
	End Sub
	Sub Z1031()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1031 Else DATAXX = DATALESS1031
		W01()
	End Sub
	Sub Z1032()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1032 Else DATAXX = DATALESS1032
		W01()
	End Sub
	Sub Z1033()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1033 Else DATAXX = DATALESS1033
		W01()
	End Sub
	Sub Z1034()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1034 Else DATAXX = DATALESS1034
		W01()
	End Sub
	Sub Z1035()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1035 Else DATAXX = DATALESS1035
		W01()
	End Sub
	Sub Z1036()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1036 Else DATAXX = DATALESS1036
		W01()
	End Sub
	Sub Z1037()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1037 Else DATAXX = DATALESS1037
		W01()
	End Sub
	Sub Z1038()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1038 Else DATAXX = DATALESS1038
		W01()
	End Sub
	Sub Z1039()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1039 Else DATAXX = DATALESS1039
		W01()
	End Sub
	Sub Z1040()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1040 Else DATAXX = DATALESS1040
		W01()
	End Sub
	Sub Z1041()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1041 Else DATAXX = DATALESS1041
		W01()
	End Sub
	Sub Z1042()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1042 Else DATAXX = DATALESS1042
		W01()
	End Sub
	Sub Z1043()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1043 Else DATAXX = DATALESS1043
		W01()
	End Sub
	Sub Z1044()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1044 Else DATAXX = DATALESS1044
		W01()
	End Sub
	Sub Z1045()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1045 Else DATAXX = DATALESS1045
		W01()
	End Sub
	Sub Z1046()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1046 Else DATAXX = DATALESS1046
		W01()
	End Sub
	Sub Z1047()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1047 Else DATAXX = DATALESS1047
		W01()
	End Sub
	''' <summary>
	''' DATAX1048 and DATALESS1048 appear only on the right-hand side of the assignment, so this
	''' routine never changes either source. DATAXX is the only field it writes.
	''' </summary>
	Sub Z1048()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1048 Else DATAXX = DATALESS1048
		W01()
	End Sub
	Sub Z1049()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1049 Else DATAXX = DATALESS1049
		W01()
	End Sub
	Sub Z1050()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1050 Else DATAXX = DATALESS1050
		W01()
	End Sub
	Sub Z1051()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1051 Else DATAXX = DATALESS1051
		W01()
	End Sub
	Sub Z1052()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1052 Else DATAXX = DATALESS1052
		W01()
	End Sub
	Sub Z1053()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1053 Else DATAXX = DATALESS1053
		W01()
	End Sub
	Sub Z1054()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1054 Else DATAXX = DATALESS1054
		W01()
	End Sub
	Sub Z1055()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1055 Else DATAXX = DATALESS1055
		W01()
	End Sub
	Sub Z1056()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1056 Else DATAXX = DATALESS1056
		W01()
	End Sub
	Sub Z1057()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1057 Else DATAXX = DATALESS1057
		W01()
	End Sub
	Sub Z1058()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1058 Else DATAXX = DATALESS1058
		W01()
	End Sub
	Sub Z1059()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1059 Else DATAXX = DATALESS1059
		W01()
	End Sub
	Sub Z1060()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1060 Else DATAXX = DATALESS1060
		W01()
	End Sub
	Sub Z1061()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1061 Else DATAXX = DATALESS1061
		W01()
	End Sub
	Sub Z1062()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1062 Else DATAXX = DATALESS1062
		W01()
	End Sub
	Sub Z1063()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1063 Else DATAXX = DATALESS1063
		W01()
	End Sub
	''' <summary>
	''' Z1064 ends the run. Like the others it leaves DATALESS_cmp unchanged, so the flag stays in
	''' force for any later Z call, and the value it puts in DATAXX stays there until another
	''' routine overwrites it.
	''' </summary>
	Sub Z1064()
		If DATALESS_cmp = 0 Then DATAXX = DATAX1064 Else DATAXX = DATALESS1064
		W01()
	End Sub
End Class
