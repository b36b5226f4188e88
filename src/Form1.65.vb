Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows 窗體設計工具產生的程式碼 "

    ''' <summary>
    ''' Loads the candidate list for syllable number 1160 and then calls W01. Every Z routine in
    ''' this range has the same shape; only the numeric suffix changes. That suffix has to match
    ''' across all three names: Z1160 reads DATAX1160 or DATALESS1160, and nothing else. A
    ''' copy-pasted routine that keeps the wrong suffix still compiles, but it quietly shows another
    ''' syllable's candidates.
    ''' </summary>
    Sub Z1160()
        ' Only the value 0 selects the full list. Any other value, including a negative one,
        ' selects the reduced list. The setting is read again on every call, so a change to it
        ' applies from the next syllable typed, and lists already loaded are not reloaded.
        If DATALESS_cmp = 0 Then
            ' DATAXX is not local. The assignment overwrites whatever list the previous Z routine
            ' left there, so after this routine returns it holds the 1160 list until another Z
            ' routine runs.
            DATAXX = DATAX1160
        Else
            ' The Else arm has no condition of its own, so it takes every value the first test
            ' rejects; for example, with DATALESS_cmp at 3, Z1160 leaves DATAXX equal to
            ' DATALESS1160.
            DATAXX = DATALESS1160
        End If
        ' The assignment comes before this call. If W01 uses DATAXX, it therefore sees this
        ' syllable's list and not the previous one, so the call must stay last.
        Call W01()
    End Sub

    ''' <summary>
    ''' Same rule as Z1160 with suffix 1161. A 0 in DATALESS_cmp picks DATAX1161, any other value
    ''' picks DATALESS1161, and W01 runs after DATAXX is set.
    ''' </summary>
    Sub Z1161()
        ' The comparison is against exactly 0, so with DATALESS_cmp at 1 Z1161 skips this branch
        ' and ends with DATAXX set to DATALESS1161.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1161
        Else
            DATAXX = DATALESS1161
        End If
        ' The call sits after End If rather than inside a branch, so W01 runs whichever list was
        ' chosen; placing it in only one arm would leave the other setting with DATAXX changed but
        ' W01 never run.
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1162 takes no arguments and returns nothing, so a caller picks a list only by choosing
    ''' which Z routine to call, and the outcome shows only in DATAXX and in what W01 then does.
    ''' </summary>
    Sub Z1162()
        If DATALESS_cmp = 0 Then
            ' With DATALESS_cmp at 0 this line makes DATAXX equal to DATAX1162, and the
            ' DATALESS1162 name on the Else arm is not read on this path.
            DATAXX = DATAX1162
        Else
            DATAXX = DATALESS1162
        End If
        ' There is no error handling around the call, so an exception raised in W01 passes up to
        ' whoever called Z1162, and by then DATAXX already holds the 1162 list.
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1163 repeats the body of its neighbours rather than sharing it, so a change to the
    ''' selection rule must be made in every Z routine or the routines will disagree.
    ''' </summary>
    Sub Z1163()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1163
        Else
            DATAXX = DATALESS1163
        End If
        ' Two calls in a row, Z1163 then Z1164 with DATALESS_cmp at 0, leave DATAXX equal to
        ' DATAX1164; only the last routine called decides what DATAXX holds.
        Call W01()
    End Sub

    Sub Z1164()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1164
        Else
            DATAXX = DATALESS1164
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Both arms of the If assign the same target, so each call to Z1165 assigns DATAXX exactly
    ''' once before W01 runs.
    ''' </summary>
    Sub Z1165()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1165
        Else
            DATAXX = DATALESS1165
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' A change of setting between calls shows in the next one: Z1166 with DATALESS_cmp at 0 sets
    ''' DATAXX to DATAX1166, and if DATALESS_cmp then becomes 1, a call to Z1167 sets DATALESS1167.
    ''' </summary>
    Sub Z1166()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1166
        Else
            DATAXX = DATALESS1166
        End If
        Call W01()
    End Sub

    Sub Z1167()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1167
        Else
            DATAXX = DATALESS1167
        End If
        ' The Call keyword is optional in Visual Basic; writing W01() alone would run the same
        ' call, so its presence changes nothing about order or behaviour.
        Call W01()
    End Sub

    Sub Z1168()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1168
        Else
            DATAXX = DATALESS1168
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1169 ends the run of the 1160s, and the next routine, Z1170, continues the same numbering
    ''' without a gap.
    ''' </summary>
    Sub Z1169()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1169
        Else
            DATAXX = DATALESS1169
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' This block moves the suffix from the 1160s to the 1170s, and the pairing rule is unchanged.
    ''' For example, Z1170 must read DATAX1170 or DATALESS1170. The Z names and the DATA names have
    ''' to step together when routines are added or renumbered.
    ''' </summary>
    Sub Z1170()
        ' None of the Z routines here writes DATALESS_cmp; each only reads it, so a run of Z calls
        ' all follow one setting until other code changes it.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1170
        Else
            DATAXX = DATALESS1170
        End If
        ' Z1170 passes W01 nothing, so the only change this routine makes before the call is the
        ' new value in DATAXX.
        Call W01()
    End Sub

    Sub Z1171()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1171
        Else
            DATAXX = DATALESS1171
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' The suffix is plain text inside identifiers and nothing computes 1172, so the pairing of
    ''' Z1172 with DATAX1172 exists only in how the names are spelled; the compiler checks only that
    ''' each name exists.
    ''' </summary>
    Sub Z1172()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1172
        Else
            DATAXX = DATALESS1172
        End If
        Call W01()
    End Sub

    Sub Z1173()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1173
        Else
            DATAXX = DATALESS1173
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' The = inside the If compares DATALESS_cmp with 0, while the = on the next lines assigns to
    ''' DATAXX; Visual Basic uses one sign for both, and the context decides which applies.
    ''' </summary>
    Sub Z1174()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1174
        Else
            DATAXX = DATALESS1174
        End If
        Call W01()
    End Sub

    Sub Z1175()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1175
        Else
            DATAXX = DATALESS1175
        End If
        Call W01()
    End Sub

    Sub Z1176()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1176
        Else
            DATAXX = DATALESS1176
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' A Sub with no access modifier inside a class is Public in Visual Basic, so Z1177 and its
    ''' neighbours can be called from outside Form1 as well as from the form's own code.
    ''' </summary>
    Sub Z1177()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1177
        Else
            DATAXX = DATALESS1177
        End If
        Call W01()
    End Sub

    Sub Z1178()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1178
        Else
            DATAXX = DATALESS1178
        End If
        Call W01()
    End Sub

    Sub Z1179()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1179
        Else
            DATAXX = DATALESS1179
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' The choice depends only on DATALESS_cmp and this routine's own names, so calling Z1180 twice
    ''' with the same setting picks the same name both times and runs W01 twice.
    ''' </summary>
    Sub Z1180()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1180
        Else
            DATAXX = DATALESS1180
        End If
        Call W01()
    End Sub

    Sub Z1181()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1181
        Else
            DATAXX = DATALESS1181
        End If
        Call W01()
    End Sub

    Sub Z1182()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1182
        Else
            DATAXX = DATALESS1182
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' No routine here calls another Z routine, so adding or removing one does not alter how the
    ''' others behave.
    ''' </summary>
    Sub Z1183()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1183
        Else
            DATAXX = DATALESS1183
        End If
        Call W01()
    End Sub

    Sub Z1184()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1184
        Else
            DATAXX = DATALESS1184
        End If
        Call W01()
    End Sub

    Sub Z1185()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1185
        Else
            DATAXX = DATALESS1185
        End If
        Call W01()
    End Sub

    Sub Z1186()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1186
        Else
            DATAXX = DATALESS1186
        End If
        Call W01()
    End Sub

    Sub Z1187()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1187
        Else
            DATAXX = DATALESS1187
        End If
        Call W01()
    End Sub

    Sub Z1188()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1188
        Else
            DATAXX = DATALESS1188
        End If
        Call W01()
    End Sub

    Sub Z1189()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1189
        Else
            DATAXX = DATALESS1189
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' With DATALESS_cmp at 0, Z1190 ends with DATAXX equal to DATAX1190 and then runs W01; with 7
    ''' it ends with DATALESS1190 instead.
    ''' </summary>
    Sub Z1190()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1190
        Else
            DATAXX = DATALESS1190
        End If
        Call W01()
    End Sub

    Sub Z1191()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1191
        Else
            DATAXX = DATALESS1191
        End If
        Call W01()
    End Sub

    Sub Z1192()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1192
        Else
            DATAXX = DATALESS1192
        End If
        Call W01()
    End Sub

    Sub Z1193()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1193
        Else
            DATAXX = DATALESS1193
        End If
        Call W01()
    End Sub

    Sub Z1194()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1194
        Else
            DATAXX = DATALESS1194
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' The If has exactly two arms and no ElseIf, so there is no third outcome: every value of
    ''' DATALESS_cmp maps to one of the two 1195 names.
    ''' </summary>
    Sub Z1195()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1195
        Else
            DATAXX = DATALESS1195
        End If
        Call W01()
    End Sub

    Sub Z1196()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1196
        Else
            DATAXX = DATALESS1196
        End If
        Call W01()
    End Sub

    Sub Z1197()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1197
        Else
            DATAXX = DATALESS1197
        End If
        Call W01()
    End Sub

    Sub Z1198()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1198
        Else
            DATAXX = DATALESS1198
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1199 closes the 1100s; Z1200 keeps four digits, so sorting or searching by name still runs
    ''' in numeric order across that boundary.
    ''' </summary>
    Sub Z1199()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1199
        Else
            DATAXX = DATALESS1199
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1200 keeps the same four-digit pattern. Each suffix appears exactly once across the Z,
    ''' DATAX and DATALESS names, so a duplicated routine name here would fail to compile, while a
    ''' duplicated data suffix would not.
    ''' </summary>
    Sub Z1200()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1200
        Else
            DATAXX = DATALESS1200
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' When copying this body to make a new routine, the suffix must change in Z1201, DATAX1201 and
    ''' DATALESS1201; a missed DATALESS name only shows up when DATALESS_cmp is nonzero.
    ''' </summary>
    Sub Z1201()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1201
        Else
            DATAXX = DATALESS1201
        End If
        Call W01()
    End Sub

    Sub Z1202()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1202
        Else
            DATAXX = DATALESS1202
        End If
        Call W01()
    End Sub

    Sub Z1203()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1203
        Else
            DATAXX = DATALESS1203
        End If
        Call W01()
    End Sub

    Sub Z1204()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1204
        Else
            DATAXX = DATALESS1204
        End If
        Call W01()
    End Sub

    Sub Z1205()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1205
        Else
            DATAXX = DATALESS1205
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Likewise a wrong suffix on the DATAX line of a copied body shows only when DATALESS_cmp is
    ''' 0, so a new routine needs testing under both settings to cover both lines.
    ''' </summary>
    Sub Z1206()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1206
        Else
            DATAXX = DATALESS1206
        End If
        Call W01()
    End Sub

    Sub Z1207()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1207
        Else
            DATAXX = DATALESS1207
        End If
        Call W01()
    End Sub

    Sub Z1208()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1208
        Else
            DATAXX = DATALESS1208
        End If
        Call W01()
    End Sub

    Sub Z1209()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1209
        Else
            DATAXX = DATALESS1209
        End If
        Call W01()
    End Sub

    Sub Z1210()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1210
        Else
            DATAXX = DATALESS1210
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1211's own lines read two names and write one, DATAXX; they leave DATAX1211 and
    ''' DATALESS1211 as they were.
    ''' </summary>
    Sub Z1211()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1211
        Else
            DATAXX = DATALESS1211
        End If
        Call W01()
    End Sub

    Sub Z1212()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1212
        Else
            DATAXX = DATALESS1212
        End If
        Call W01()
    End Sub

    Sub Z1213()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1213
        Else
            DATAXX = DATALESS1213
        End If
        Call W01()
    End Sub

    Sub Z1214()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1214
        Else
            DATAXX = DATALESS1214
        End If
        Call W01()
    End Sub

    Sub Z1215()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1215
        Else
            DATAXX = DATALESS1215
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Only the literal 0 is special in this test, so settings such as 1 and 2 both pick
    ''' DATALESS1216.
    ''' </summary>
    Sub Z1216()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1216
        Else
            DATAXX = DATALESS1216
        End If
        Call W01()
    End Sub

    Sub Z1217()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1217
        Else
            DATAXX = DATALESS1217
        End If
        Call W01()
    End Sub

    Sub Z1218()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1218
        Else
            DATAXX = DATALESS1218
        End If
        Call W01()
    End Sub

    Sub Z1219()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1219
        Else
            DATAXX = DATALESS1219
        End If
        Call W01()
    End Sub

    Sub Z1220()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1220
        Else
            DATAXX = DATALESS1220
        End If
        Call W01()
    End Sub

    Sub Z1221()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1221
        Else
            DATAXX = DATALESS1221
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1222 is one of the routines from Z1160 to Z1254, all with the same body apart from the
    ''' suffix, so reading one routine fully explains the rest.
    ''' </summary>
    Sub Z1222()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1222
        Else
            DATAXX = DATALESS1222
        End If
        Call W01()
    End Sub

    Sub Z1223()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1223
        Else
            DATAXX = DATALESS1223
        End If
        Call W01()
    End Sub

    Sub Z1224()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1224
        Else
            DATAXX = DATALESS1224
        End If
        Call W01()
    End Sub

    Sub Z1225()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1225
        Else
            DATAXX = DATALESS1225
        End If
        Call W01()
    End Sub

    Sub Z1226()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1226
        Else
            DATAXX = DATALESS1226
        End If
        Call W01()
    End Sub

    Sub Z1227()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1227
        Else
            DATAXX = DATALESS1227
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Called with DATALESS_cmp at 0 after Z1227 ran with it at 4, Z1228 replaces DATALESS1227 in
    ''' DATAXX with DATAX1228; the two calls' settings do not interact.
    ''' </summary>
    Sub Z1228()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1228
        Else
            DATAXX = DATALESS1228
        End If
        Call W01()
    End Sub

    Sub Z1229()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1229
        Else
            DATAXX = DATALESS1229
        End If
        Call W01()
    End Sub

    Sub Z1230()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1230
        Else
            DATAXX = DATALESS1230
        End If
        Call W01()
    End Sub

    Sub Z1231()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1231
        Else
            DATAXX = DATALESS1231
        End If
        Call W01()
    End Sub

    Sub Z1232()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1232
        Else
            DATAXX = DATALESS1232
        End If
        Call W01()
    End Sub

    Sub Z1233()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1233
        Else
            DATAXX = DATALESS1233
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Z1234 keeps no record of which branch it took; afterwards, only the value in DATAXX shows
    ''' which of the two 1234 lists was chosen.
    ''' </summary>
    Sub Z1234()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1234
        Else
            DATAXX = DATALESS1234
        End If
        Call W01()
    End Sub

    Sub Z1235()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1235
        Else
            DATAXX = DATALESS1235
        End If
        Call W01()
    End Sub

    Sub Z1236()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1236
        Else
            DATAXX = DATALESS1236
        End If
        Call W01()
    End Sub

    Sub Z1237()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1237
        Else
            DATAXX = DATALESS1237
        End If
        Call W01()
    End Sub

    Sub Z1238()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1238
        Else
            DATAXX = DATALESS1238
        End If
        Call W01()
    End Sub

    Sub Z1239()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1239
        Else
            DATAXX = DATALESS1239
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Every Z routine calls the same W01, so a change to W01 affects all of Z1160 to Z1254 at
    ''' once, while a change here affects only suffix 1240.
    ''' </summary>
    Sub Z1240()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1240
        Else
            DATAXX = DATALESS1240
        End If
        Call W01()
    End Sub

    Sub Z1241()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1241
        Else
            DATAXX = DATALESS1241
        End If
        Call W01()
    End Sub

    Sub Z1242()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1242
        Else
            DATAXX = DATALESS1242
        End If
        Call W01()
    End Sub

    Sub Z1243()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1243
        Else
            DATAXX = DATALESS1243
        End If
        Call W01()
    End Sub

    Sub Z1244()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1244
        Else
            DATAXX = DATALESS1244
        End If
        Call W01()
    End Sub

    Sub Z1245()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1245
        Else
            DATAXX = DATALESS1245
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' After W01 returns, DATAXX still holds the 1246 list unless W01 or later code has assigned it
    ''' again.
    ''' </summary>
    Sub Z1246()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1246
        Else
            DATAXX = DATALESS1246
        End If
        Call W01()
    End Sub

    Sub Z1247()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1247
        Else
            DATAXX = DATALESS1247
        End If
        Call W01()
    End Sub

    Sub Z1248()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1248
        Else
            DATAXX = DATALESS1248
        End If
        Call W01()
    End Sub

    Sub Z1249()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1249
        Else
            DATAXX = DATALESS1249
        End If
        Call W01()
    End Sub

    Sub Z1250()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1250
        Else
            DATAXX = DATALESS1250
        End If
        Call W01()
    End Sub

    Sub Z1251()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1251
        Else
            DATAXX = DATALESS1251
        End If
        Call W01()
    End Sub

    Sub Z1252()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1252
        Else
            DATAXX = DATALESS1252
        End If
        Call W01()
    End Sub

    Sub Z1253()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1253
        Else
            DATAXX = DATALESS1253
        End If
        Call W01()
    End Sub

    ''' <summary>
    ''' Like every routine above, this one changes DATAXX and nothing else before calling W01.
    ''' Callers can pick any Z routine in any order; each call fully replaces the list that a
    ''' previous call set.
    ''' </summary>
    Sub Z1254()
        ' With DATALESS_cmp at 0 this last routine ends on DATAX1254; with any other value it ends
        ' on DATALESS1254.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1254
        Else
            DATAXX = DATALESS1254
        End If
        ' W01 is reached here exactly as in every earlier routine, once per call, after the 1254
        ' list has been placed in DATAXX.
        Call W01()
    End Sub

#End Region

End Class
