Option Strict Off
Option Explicit On
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows 窗體設計工具產生的程式碼 "
    ''' <summary>
    ''' Z1065 through Z1159 all follow one pattern: choose one table of a numbered pair by the mode
    ''' setting, store it in the shared DATAXX, then run W01. Nothing is returned; the routine works
    ''' only through DATAXX and whatever W01 does with it. The routines differ only in their number,
    ''' so a change to the selection rule has to be repeated in every routine of the block, or the
    ''' two modes will behave differently for some numbers.
    ''' </summary>
    Public Sub Z1065()
        ' Only a DATALESS_cmp of exactly 0 picks the full DATAX table. Every other value, not just
        ' 1, falls through to the reduced DATALESS table. Both table names carry the routine's own
        ' number, so copying or renumbering a routine means changing all three names together, or
        ' the routine will quietly load another number's table.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1065 Else DATAXX = DATALESS1065
        ' W01 takes no arguments and works from whatever DATAXX holds when it runs, so the
        ' assignment above has to come first. Calling W01 earlier, or from elsewhere without
        ' setting DATAXX, hands it whatever DATAXX held beforehand.
        W01()
    End Sub
    ''' <summary>
    ''' Same selection and hand-off as Z1065, for the 1066 pair of tables.
    ''' </summary>
    Public Sub Z1066()
        ' DATALESS_cmp is read fresh on every call and not kept between calls, so changing it
        ' between two calls of Z1066 makes the second call load the other table of the 1066 pair.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1066 Else DATAXX = DATALESS1066
        ' Z1066 does not reset or restore DATAXX after W01 returns, so once it finishes, DATAXX
        ' holds whatever W01 left there. Unless W01 changes it, that is the 1066 table chosen
        ' above, and it stays there until some other routine of the block overwrites it.
        W01()
    End Sub
    ''' <summary>
    ''' Every routine here is Public and writes the same shared DATAXX, so only one table is current
    ''' at a time. Calling Z1066 and then Z1067 replaces the 1066 selection with the 1067 one.
    ''' Nothing keeps a record of which routine wrote DATAXX last.
    ''' </summary>
    Public Sub Z1067()
        ' For example, with DATALESS_cmp at 0 this line loads DATAX1067. With 1, 5 or -1 it loads
        ' DATALESS1067, because the test is exact equality with 0 and not a range check. Only the
        ' branch that is taken runs, so only one of the two tables is read on each call.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1067 Else DATAXX = DATALESS1067
        W01()
    End Sub
    Public Sub Z1068()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1068 Else DATAXX = DATALESS1068
        W01()
    End Sub
    Public Sub Z1069()
        ' This is the single-line If form, so the Else branch ends at the end of the line and W01
        ' on the next line runs after either branch. To give one branch a second statement,
        ' rewrite it as a block If ending in End If and leave W01 after the End If, so both modes
        ' still reach it.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1069 Else DATAXX = DATALESS1069
        W01()
    End Sub
    Public Sub Z1070()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1070 Else DATAXX = DATALESS1070
        W01()
    End Sub
    Public Sub Z1071()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1071 Else DATAXX = DATALESS1071
        W01()
    End Sub
    Public Sub Z1072()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1072 Else DATAXX = DATALESS1072
        W01()
    End Sub
    Public Sub Z1073()
        ' With Option Strict Off, a table whose type does not match DATAXX still compiles. Any
        ' conversion failure appears only when this line runs, and only in the branch that is
        ' taken. A faulty DATALESS1073 therefore shows up only once the mode is nonzero, so each
        ' table has to be tried in both modes.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1073 Else DATAXX = DATALESS1073
        W01()
    End Sub
    Public Sub Z1074()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1074 Else DATAXX = DATALESS1074
        W01()
    End Sub
    Public Sub Z1075()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1075 Else DATAXX = DATALESS1075
        W01()
    End Sub
    Public Sub Z1076()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1076 Else DATAXX = DATALESS1076
        W01()
    End Sub
    Public Sub Z1077()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1077 Else DATAXX = DATALESS1077
        W01()
    End Sub
    Public Sub Z1078()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1078 Else DATAXX = DATALESS1078
        W01()
    End Sub
    Public Sub Z1079()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1079 Else DATAXX = DATALESS1079
        W01()
    End Sub
    Public Sub Z1080()
        ' Nothing in this block maps a number to a routine at run time. A caller that needs the
        ' 1080 tables must call Z1080 by name, and adding a number means adding a new routine, not
        ' passing a value.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1080 Else DATAXX = DATALESS1080
        W01()
    End Sub
    Public Sub Z1081()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1081 Else DATAXX = DATALESS1081
        W01()
    End Sub
    Public Sub Z1082()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1082 Else DATAXX = DATALESS1082
        W01()
    End Sub
    Public Sub Z1083()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1083 Else DATAXX = DATALESS1083
        W01()
    End Sub
    Public Sub Z1084()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1084 Else DATAXX = DATALESS1084
        W01()
    End Sub
    Public Sub Z1085()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1085 Else DATAXX = DATALESS1085
        W01()
    End Sub
    Public Sub Z1086()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1086 Else DATAXX = DATALESS1086
        W01()
    End Sub
    Public Sub Z1087()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1087 Else DATAXX = DATALESS1087
        W01()
    End Sub
    Public Sub Z1088()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1088 Else DATAXX = DATALESS1088
        W01()
    End Sub
    Public Sub Z1089()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1089 Else DATAXX = DATALESS1089
        ' This call has no Try block around it, so an exception thrown inside W01 passes straight
        ' out of Z1089 to its caller. By then DATAXX has already been switched to the 1089 table,
        ' and it stays switched even though the work failed.
        W01()
    End Sub
    Public Sub Z1090()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1090 Else DATAXX = DATALESS1090
        W01()
    End Sub
    Public Sub Z1091()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1091 Else DATAXX = DATALESS1091
        W01()
    End Sub
    Public Sub Z1092()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1092 Else DATAXX = DATALESS1092
        W01()
    End Sub
    Public Sub Z1093()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1093 Else DATAXX = DATALESS1093
        W01()
    End Sub
    Public Sub Z1094()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1094 Else DATAXX = DATALESS1094
        W01()
    End Sub
    Public Sub Z1095()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1095 Else DATAXX = DATALESS1095
        W01()
    End Sub
    Public Sub Z1096()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1096 Else DATAXX = DATALESS1096
        W01()
    End Sub
    Public Sub Z1097()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1097 Else DATAXX = DATALESS1097
        W01()
    End Sub
    Public Sub Z1098()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1098 Else DATAXX = DATALESS1098
        W01()
    End Sub
    Public Sub Z1099()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1099 Else DATAXX = DATALESS1099
        W01()
    End Sub
    ''' <summary>
    ''' The block runs without gaps from Z1065 to Z1159, 95 routines in all, each tied to exactly
    ''' one pair of tables. Z1100 sits partway through and behaves exactly like its neighbours.
    ''' </summary>
    Public Sub Z1100()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1100 Else DATAXX = DATALESS1100
        W01()
    End Sub
    Public Sub Z1101()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1101 Else DATAXX = DATALESS1101
        W01()
    End Sub
    Public Sub Z1102()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1102 Else DATAXX = DATALESS1102
        W01()
    End Sub
    Public Sub Z1103()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1103 Else DATAXX = DATALESS1103
        W01()
    End Sub
    Public Sub Z1104()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1104 Else DATAXX = DATALESS1104
        W01()
    End Sub
    Public Sub Z1105()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1105 Else DATAXX = DATALESS1105
        W01()
    End Sub
    Public Sub Z1106()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1106 Else DATAXX = DATALESS1106
        W01()
    End Sub
    Public Sub Z1107()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1107 Else DATAXX = DATALESS1107
        W01()
    End Sub
    Public Sub Z1108()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1108 Else DATAXX = DATALESS1108
        W01()
    End Sub
    Public Sub Z1109()
        ' Both table names are checked at build time, but at run time only the branch that is
        ' taken is executed. DATALESS1109 is never read while DATALESS_cmp stays at 0, and
        ' DATAX1109 is never read while it is nonzero.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1109 Else DATAXX = DATALESS1109
        W01()
    End Sub
    Public Sub Z1110()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1110 Else DATAXX = DATALESS1110
        W01()
    End Sub
    Public Sub Z1111()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1111 Else DATAXX = DATALESS1111
        W01()
    End Sub
    Public Sub Z1112()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1112 Else DATAXX = DATALESS1112
        W01()
    End Sub
    Public Sub Z1113()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1113 Else DATAXX = DATALESS1113
        W01()
    End Sub
    Public Sub Z1114()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1114 Else DATAXX = DATALESS1114
        W01()
    End Sub
    Public Sub Z1115()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1115 Else DATAXX = DATALESS1115
        W01()
    End Sub
    Public Sub Z1116()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1116 Else DATAXX = DATALESS1116
        W01()
    End Sub
    Public Sub Z1117()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1117 Else DATAXX = DATALESS1117
        W01()
    End Sub
    Public Sub Z1118()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1118 Else DATAXX = DATALESS1118
        W01()
    End Sub
    Public Sub Z1119()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1119 Else DATAXX = DATALESS1119
        W01()
    End Sub
    Public Sub Z1120()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1120 Else DATAXX = DATALESS1120
        W01()
    End Sub
    Public Sub Z1121()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1121 Else DATAXX = DATALESS1121
        W01()
    End Sub
    Public Sub Z1122()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1122 Else DATAXX = DATALESS1122
        W01()
    End Sub
    Public Sub Z1123()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1123 Else DATAXX = DATALESS1123
        W01()
    End Sub
    Public Sub Z1124()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1124 Else DATAXX = DATALESS1124
        W01()
    End Sub
    Public Sub Z1125()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1125 Else DATAXX = DATALESS1125
        W01()
    End Sub
    Public Sub Z1126()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1126 Else DATAXX = DATALESS1126
        W01()
    End Sub
    Public Sub Z1127()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1127 Else DATAXX = DATALESS1127
        W01()
    End Sub
    Public Sub Z1128()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1128 Else DATAXX = DATALESS1128
        W01()
    End Sub
    Public Sub Z1129()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1129 Else DATAXX = DATALESS1129
        W01()
    End Sub
    Public Sub Z1130()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1130 Else DATAXX = DATALESS1130
        W01()
    End Sub
    Public Sub Z1131()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1131 Else DATAXX = DATALESS1131
        W01()
    End Sub
    Public Sub Z1132()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1132 Else DATAXX = DATALESS1132
        W01()
    End Sub
    Public Sub Z1133()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1133 Else DATAXX = DATALESS1133
        W01()
    End Sub
    Public Sub Z1134()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1134 Else DATAXX = DATALESS1134
        ' W01 is called unconditionally and the same way in both modes. Any difference between the
        ' full and reduced runs for 1134 therefore comes from the contents of the chosen table,
        ' not from different processing.
        W01()
    End Sub
    Public Sub Z1135()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1135 Else DATAXX = DATALESS1135
        W01()
    End Sub
    Public Sub Z1136()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1136 Else DATAXX = DATALESS1136
        W01()
    End Sub
    Public Sub Z1137()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1137 Else DATAXX = DATALESS1137
        W01()
    End Sub
    Public Sub Z1138()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1138 Else DATAXX = DATALESS1138
        W01()
    End Sub
    Public Sub Z1139()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1139 Else DATAXX = DATALESS1139
        W01()
    End Sub
    Public Sub Z1140()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1140 Else DATAXX = DATALESS1140
        W01()
    End Sub
    Public Sub Z1141()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1141 Else DATAXX = DATALESS1141
        W01()
    End Sub
    Public Sub Z1142()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1142 Else DATAXX = DATALESS1142
        W01()
    End Sub
    Public Sub Z1143()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1143 Else DATAXX = DATALESS1143
        W01()
    End Sub
    Public Sub Z1144()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1144 Else DATAXX = DATALESS1144
        W01()
    End Sub
    Public Sub Z1145()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1145 Else DATAXX = DATALESS1145
        W01()
    End Sub
    Public Sub Z1146()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1146 Else DATAXX = DATALESS1146
        W01()
    End Sub
    Public Sub Z1147()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1147 Else DATAXX = DATALESS1147
        W01()
    End Sub
    ''' <summary>
    ''' A caller that wants the reduced 1148 table must set DATALESS_cmp to a nonzero value before
    ''' calling Z1148. Setting it afterwards affects only later calls, and the data already handed
    ''' to W01 stays the one that was chosen.
    ''' </summary>
    Public Sub Z1148()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1148 Else DATAXX = DATALESS1148
        W01()
    End Sub
    Public Sub Z1149()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1149 Else DATAXX = DATALESS1149
        W01()
    End Sub
    Public Sub Z1150()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1150 Else DATAXX = DATALESS1150
        W01()
    End Sub
    Public Sub Z1151()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1151 Else DATAXX = DATALESS1151
        W01()
    End Sub
    Public Sub Z1152()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1152 Else DATAXX = DATALESS1152
        W01()
    End Sub
    Public Sub Z1153()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1153 Else DATAXX = DATALESS1153
        W01()
    End Sub
    Public Sub Z1154()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1154 Else DATAXX = DATALESS1154
        W01()
    End Sub
    Public Sub Z1155()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1155 Else DATAXX = DATALESS1155
        W01()
    End Sub
    Public Sub Z1156()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1156 Else DATAXX = DATALESS1156
        W01()
    End Sub
    Public Sub Z1157()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1157 Else DATAXX = DATALESS1157
        W01()
    End Sub
    Public Sub Z1158()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1158 Else DATAXX = DATALESS1158
        W01()
    End Sub
    ''' <summary>
    ''' Z1159 is the last routine of the numbered block. With Option Explicit On, a new number needs
    ''' both its DATAX and its DATALESS table declared, because the If line names both and the build
    ''' fails if either one is missing, even when only one mode is ever used.
    ''' </summary>
    Public Sub Z1159()
        ' For the last number, a DATALESS_cmp of 0 sends DATAX1159 into DATAXX and any other value
        ' sends DATALESS1159, the same rule as every other routine. A table added past 1159 needs
        ' a new routine of its own, because this one names only the 1159 pair.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1159 Else DATAXX = DATALESS1159
        ' Like every routine in the block, Z1159 ends with W01 and returns nothing. Its effect is
        ' only what W01 does with the 1159 table, plus the value left in the shared DATAXX.
        W01()
    End Sub
#End Region
End Class
