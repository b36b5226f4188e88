Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Z97 through Z193 all follow one pattern. Each points DATAXX at the table whose name ends in
    ''' the routine's own number, choosing between the DATAX and DATALESS variants by DATALESS_cmp,
    ''' and then calls W01. Both branches must use the routine's own number. If one branch named a
    ''' different table, the same routine would bring up unrelated data depending on the mode.
    ''' </summary>
    Public Sub Z97()
        ' Only the exact value 0 selects the DATAX table. Every other value of DATALESS_cmp,
        ' positive or negative, takes the Else branch and the DATALESS table. A new mode value
        ' would therefore land on the DATALESS table unless this test is changed in every routine
        ' of the series. The flag is read again on each call, so changing DATALESS_cmp alone
        ' leaves DATAXX untouched until one of these routines runs again.
        If DATALESS_cmp = 0 Then
            ' DATAXX is replaced outright, and nothing from the previously active table is merged
            ' into it. Whichever routine ran last decides what DATAXX holds.
            DATAXX = DATAX97

        Else
            ' Both branches assign DATAXX. After the If block, DATAXX always holds one of the two
            ' tables numbered 97 and never the one set by an earlier call.
            DATAXX = DATALESS97
        End If
        ' W01 is called only after DATAXX has been set. Anything it reads from DATAXX therefore
        ' already refers to the table chosen just above. If the call moved above the If block, any
        ' use of DATAXX inside W01 would see the table left by the previous call.
        W01()
    End Sub
    ''' <summary>
    ''' Same pattern as Z97 for number 98. The two table names here must both end in 98.
    ''' </summary>
    Public Sub Z98()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX98

        Else
            DATAXX = DATALESS98
        End If
        W01()
    End Sub
    Public Sub Z99()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX99

        Else
            DATAXX = DATALESS99
        End If
        W01()
    End Sub
    Public Sub Z100()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX100

        Else
            DATAXX = DATALESS100
        End If
        W01()
    End Sub
    Public Sub Z101()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX101

        Else
            DATAXX = DATALESS101
        End If
        W01()
    End Sub
    Public Sub Z102()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX102

        Else
            DATAXX = DATALESS102
        End If
        W01()
    End Sub
    Public Sub Z103()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX103

        Else
            DATAXX = DATALESS103
        End If
        W01()
    End Sub
    Public Sub Z104()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX104

        Else
            DATAXX = DATALESS104
        End If
        W01()
    End Sub
    Public Sub Z105()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX105

        Else
            DATAXX = DATALESS105
        End If
        W01()
    End Sub
    Public Sub Z106()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX106

        Else
            DATAXX = DATALESS106
        End If

        W01()
    End Sub
    Public Sub Z107()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX107

        Else
            DATAXX = DATALESS107
        End If
        ' Like every routine in this series, this one calls W01 as its last step, after DATAXX has
        ' been assigned.
        W01()
    End Sub
    Public Sub Z108()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX108

        Else
            DATAXX = DATALESS108
        End If
        W01()
    End Sub
    Public Sub Z109()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX109

        Else
            DATAXX = DATALESS109
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Same pattern for number 110. Only the numeric suffix differs from its neighbours, so a slip
    ''' in one suffix cannot be caught by comparing structure alone.
    ''' </summary>
    Public Sub Z110()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX110

        Else
            DATAXX = DATALESS110
        End If
        W01()
    End Sub
    Public Sub Z111()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX111

        Else
            DATAXX = DATALESS111
        End If
        W01()
    End Sub
    Public Sub Z112()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX112

        Else
            DATAXX = DATALESS112
        End If
        W01()
    End Sub
    Public Sub Z113()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX113

        Else
            DATAXX = DATALESS113
        End If
        W01()
    End Sub
    Public Sub Z114()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX114

        Else
            DATAXX = DATALESS114
        End If
        W01()
    End Sub
    Public Sub Z115()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX115

        Else
            DATAXX = DATALESS115
        End If
        W01()
    End Sub
    Public Sub Z116()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX116

        Else
            DATAXX = DATALESS116
        End If
        W01()
    End Sub
    Public Sub Z117()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX117

        Else
            DATAXX = DATALESS117
        End If
        W01()
    End Sub
    Public Sub Z118()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX118

        Else
            DATAXX = DATALESS118
        End If
        W01()
    End Sub
    Public Sub Z119()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX119

        Else
            DATAXX = DATALESS119
        End If
        W01()
    End Sub
    Public Sub Z120()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX120

        Else
            DATAXX = DATALESS120
        End If
        W01()
    End Sub
    Public Sub Z121()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX121

        Else
            DATAXX = DATALESS121
        End If
        W01()
    End Sub
    Public Sub Z122()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX122

        Else
            DATAXX = DATALESS122
        End If
        W01()
    End Sub
    Public Sub Z123()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX123

        Else
            DATAXX = DATALESS123
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Same pattern for number 124. The order holds here as elsewhere: choose the table first, then
    ''' call W01.
    ''' </summary>
    Public Sub Z124()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX124

        Else
            DATAXX = DATALESS124
        End If
        W01()
    End Sub
    Public Sub Z125()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX125

        Else
            DATAXX = DATALESS125
        End If
        W01()
    End Sub
    Public Sub Z126()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX126

        Else
            DATAXX = DATALESS126
        End If
        W01()
    End Sub
    Public Sub Z127()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX127

        Else
            DATAXX = DATALESS127
        End If
        W01()
    End Sub
    Public Sub Z128()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX128

        Else
            DATAXX = DATALESS128
        End If
        W01()
    End Sub
    Public Sub Z129()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX129

        Else
            DATAXX = DATALESS129
        End If
        W01()
    End Sub
    Public Sub Z130()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX130

        Else
            DATAXX = DATALESS130
        End If
        W01()
    End Sub
    Public Sub Z131()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX131

        Else
            DATAXX = DATALESS131
        End If
        W01()
    End Sub
    Public Sub Z132()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX132

        Else
            DATAXX = DATALESS132
        End If
        W01()
    End Sub
    Public Sub Z133()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX133

        Else
            DATAXX = DATALESS133
        End If
        W01()
    End Sub
    Public Sub Z134()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX134

        Else
            DATAXX = DATALESS134
        End If
        W01()
    End Sub
    Public Sub Z135()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX135

        Else
            DATAXX = DATALESS135
        End If
        W01()
    End Sub
    Public Sub Z136()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX136

        Else
            DATAXX = DATALESS136
        End If
        W01()
    End Sub
    Public Sub Z137()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX137

        Else
            DATAXX = DATALESS137
        End If
        W01()
    End Sub
    Public Sub Z138()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX138

        Else
            DATAXX = DATALESS138
        End If
        W01()
    End Sub
    Public Sub Z139()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX139

        Else
            DATAXX = DATALESS139
        End If
        W01()
    End Sub
    Public Sub Z140()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX140

        Else
            DATAXX = DATALESS140
        End If
        W01()
    End Sub
    Public Sub Z141()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX141

        Else
            DATAXX = DATALESS141
        End If
        W01()
    End Sub
    Public Sub Z142()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX142

        Else
            DATAXX = DATALESS142
        End If
        W01()
    End Sub
    Public Sub Z143()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX143

        Else
            DATAXX = DATALESS143
        End If
        ' Same pattern for number 143. With DATALESS_cmp equal to 0, DATAX143 becomes active, and
        ' with any other value DATALESS143 does.
        W01()
    End Sub
    Public Sub Z144()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX144

        Else
            DATAXX = DATALESS144
        End If
        W01()
    End Sub
    Public Sub Z145()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX145

        Else
            DATAXX = DATALESS145
        End If
        W01()
    End Sub
    Public Sub Z146()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX146

        Else
            DATAXX = DATALESS146
        End If
        W01()
    End Sub
    Public Sub Z147()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX147

        Else
            DATAXX = DATALESS147
        End If
        W01()
    End Sub
    Public Sub Z148()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX148

        Else
            DATAXX = DATALESS148
        End If
        W01()
    End Sub
    Public Sub Z149()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX149

        Else
            DATAXX = DATALESS149
        End If
        W01()
    End Sub
    Public Sub Z150()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX150

        Else
            DATAXX = DATALESS150
        End If
        W01()
    End Sub
    Public Sub Z151()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX151

        Else
            DATAXX = DATALESS151
        End If
        W01()
    End Sub
    Public Sub Z152()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX152

        Else
            DATAXX = DATALESS152
        End If
        W01()
    End Sub
    Public Sub Z153()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX153

        Else
            DATAXX = DATALESS153
        End If
        W01()
    End Sub
    Public Sub Z154()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX154

        Else
            DATAXX = DATALESS154
        End If
        W01()
    End Sub
    Public Sub Z155()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX155

        Else
            DATAXX = DATALESS155
        End If
        W01()
    End Sub
    Public Sub Z156()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX156

        Else
            DATAXX = DATALESS156
        End If
        W01()
    End Sub
    Public Sub Z157()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX157

        Else
            DATAXX = DATALESS157
        End If
        W01()
    End Sub
    Public Sub Z158()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX158

        Else
            DATAXX = DATALESS158
        End If
        W01()
    End Sub
    Public Sub Z159()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX159

        Else
            DATAXX = DATALESS159
        End If
        W01()
    End Sub
    Public Sub Z160()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX160

        Else
            DATAXX = DATALESS160
        End If
        W01()
    End Sub
    Public Sub Z161()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX161

        Else
            DATAXX = DATALESS161
        End If
        W01()
    End Sub
    Public Sub Z162()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX162

        Else
            DATAXX = DATALESS162
        End If
        W01()
    End Sub
    Public Sub Z163()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX163

        Else
            DATAXX = DATALESS163
        End If
        W01()
    End Sub
    Public Sub Z164()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX164

        Else
            DATAXX = DATALESS164
        End If
        W01()
    End Sub
    Public Sub Z165()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX165

        Else
            DATAXX = DATALESS165
        End If
        W01()
    End Sub
    Public Sub Z166()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX166

        Else
            DATAXX = DATALESS166
        End If
        W01()
    End Sub
    Public Sub Z167()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX167

        Else
            DATAXX = DATALESS167
        End If
        W01()
    End Sub
    Public Sub Z168()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX168

        Else
            DATAXX = DATALESS168
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Same pattern for number 169. The DATAX and DATALESS tables must both exist under this number
    ''' for either mode to work.
    ''' </summary>
    Public Sub Z169()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX169

        Else
            DATAXX = DATALESS169
        End If
        W01()
    End Sub
    Public Sub Z170()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX170

        Else
            DATAXX = DATALESS170
        End If
        W01()
    End Sub
    Public Sub Z171()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX171

        Else
            DATAXX = DATALESS171
        End If
        W01()
    End Sub
    Public Sub Z172()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX172

        Else
            DATAXX = DATALESS172
        End If
        W01()
    End Sub
    Public Sub Z173()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX173

        Else
            DATAXX = DATALESS173
        End If
        W01()
    End Sub
    Public Sub Z174()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX174

        Else
            DATAXX = DATALESS174
        End If
        W01()
    End Sub
    Public Sub Z175()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX175

        Else
            DATAXX = DATALESS175
        End If
        W01()
    End Sub
    Public Sub Z176()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX176

        Else
            DATAXX = DATALESS176
        End If
        W01()
    End Sub
    Public Sub Z177()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX177

        Else
            DATAXX = DATALESS177
        End If
        W01()
    End Sub
    Public Sub Z178()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX178

        Else
            DATAXX = DATALESS178
        End If
        W01()
    End Sub
    Public Sub Z179()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX179

        Else
            DATAXX = DATALESS179
        End If
        W01()
    End Sub
    Public Sub Z180()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX180

        Else
            DATAXX = DATALESS180
        End If
        W01()
    End Sub
    Public Sub Z181()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX181

        Else
            DATAXX = DATALESS181
        End If
        W01()
    End Sub
    Public Sub Z182()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX182

        Else
            DATAXX = DATALESS182
        End If
        W01()
    End Sub
    Public Sub Z183()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX183

        Else
            DATAXX = DATALESS183
        End If
        W01()
    End Sub
    Public Sub Z184()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX184

        Else
            DATAXX = DATALESS184
        End If
        W01()
    End Sub
    Public Sub Z185()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX185

        Else
            DATAXX = DATALESS185
        End If
        W01()
    End Sub
    Public Sub Z186()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX186

        Else
            DATAXX = DATALESS186
        End If
        W01()
    End Sub
    Public Sub Z187()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX187

        Else
            DATAXX = DATALESS187
        End If
        W01()
    End Sub
    Public Sub Z188()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX188

        Else
            DATAXX = DATALESS188
        End If
        W01()
    End Sub
    Public Sub Z189()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX189

        Else
            DATAXX = DATALESS189
        End If
        W01()
    End Sub
    Public Sub Z190()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX190

        Else
            DATAXX = DATALESS190
        End If
        W01()
    End Sub
    Public Sub Z191()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX191

        Else
            DATAXX = DATALESS191
        End If
        W01()
    End Sub
    Public Sub Z192()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX192

        Else
            DATAXX = DATALESS192
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z193 is the highest number in this series. A routine for 194 would follow the same shape and
    ''' needs tables named DATAX194 and DATALESS194.
    ''' </summary>
    Public Sub Z193()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX193

        Else
            DATAXX = DATALESS193
        End If
        W01()
    End Sub



End Class
