Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Gives each candidate table DATAXn its syllable code DAn, and DATAXAn its code DAAn, which
    ''' ManyCall compares with KEYXA. A code is the Zhuyin symbols in the order they are typed
    ''' (initial, medial, final), then the tone mark: none for the first tone, then ˙ ˊ ˇ ˋ.
    ''' </summary>
    Public Sub SetCall()
        DA1 = "ㄚ"
        DA2 = "ㄛ"
        DA3 = "ㄜ"
        DA4 = "ㄝ"
        DA5 = "ㄞ"
        DA6 = "ㄟ"
        DA7 = "ㄠ"
        DA8 = "ㄡ"
        DA9 = "ㄢ"
        DA10 = "ㄣ"
        DA11 = "ㄤ"
        DA12 = "ㄥ"
        DA13 = "ㄦ"
        DA14 = "ㄧ"
        DA15 = "ㄧㄚ"
        DA16 = "ㄧㄛ"
        DA17 = "ㄧㄝ"
        DA18 = "ㄧㄠ"
        DA19 = "ㄧㄡ"
        DA20 = "ㄧㄢ"
        DA21 = "ㄧㄣ"
        DA22 = "ㄧㄤ"
        DA23 = "ㄧㄥ"
        DA24 = "ㄨ"
        DA25 = "ㄨㄚ"
        DA26 = "ㄨㄛ"
        DA27 = "ㄨㄞ"
        DA28 = "ㄨㄟ"
        DA29 = "ㄨㄢ"
        DA30 = "ㄨㄣ"
        DA31 = "ㄨㄤ"
        DA32 = "ㄨㄥ"
        DA33 = "ㄩ"
        DA34 = "ㄩㄝ"
        DA35 = "ㄩㄢ"
        DA36 = "ㄩㄣ"
        DA37 = "ㄩㄥ"
        DA38 = "ㄚ˙"
        DA39 = "ㄛˊ"
        DA40 = "ㄜˊ"
        DA41 = "ㄞˊ"
        DA42 = "ㄠˊ"
        DA43 = "ㄡˊ"
        DA44 = "ㄢˊ"
        DA45 = "ㄤˊ"
        DA46 = "ㄦˊ"
        DA47 = "ㄧˊ"
        DA48 = "ㄧㄚˊ"
        DA49 = "ㄧㄝˊ"
        DA50 = "ㄧㄞˊ"
        DA51 = "ㄧㄠˊ"
        DA52 = "ㄧㄡˊ"
        DA53 = "ㄧㄢˊ"
        DA54 = "ㄧㄣˊ"
        DA55 = "ㄧㄤˊ"
        DA56 = "ㄧㄥˊ"
        DA57 = "ㄨˊ"
        DA58 = "ㄨㄚˊ"
        DA59 = "ㄨㄟˊ"
        DA60 = "ㄨㄢˊ"
        DA61 = "ㄨㄣˊ"
        DA62 = "ㄨㄤˊ"
        DA63 = "ㄩˊ"
        DA64 = "ㄩㄢˊ"
        DA65 = "ㄩㄣˊ"
        DA66 = "ㄩㄥˊ"
        DA67 = "ㄞˇ"
        DA68 = "ㄠˇ"
        DA69 = "ㄡˇ"
        DA70 = "ㄢˇ"
        DA71 = "ㄤˇ"
        DA72 = "ㄦˇ"
        DA73 = "ㄧˇ"
        DA74 = "ㄧㄚˇ"
        DA75 = "ㄧㄝˇ"
        DA76 = "ㄧㄠˇ"
        DA77 = "ㄧㄡˇ"
        DA78 = "ㄧㄢˇ"
        DA79 = "ㄧㄣˇ"
        DA80 = "ㄧㄤˇ"
        DA81 = "ㄧㄥˇ"
        DA82 = "ㄨˇ"
        DA83 = "ㄨㄚˇ"
        DA84 = "ㄨㄛˇ"
        DA85 = "ㄨㄞˇ"
        DA86 = "ㄨㄟˇ"
        DA87 = "ㄨㄢˇ"
        DA88 = "ㄨㄣˇ"
        DA89 = "ㄨㄤˇ"
        DA90 = "ㄨㄥˇ"
        DA91 = "ㄩˇ"
        DA92 = "ㄩㄢˇ"
        DA93 = "ㄩㄣˇ"
        DA94 = "ㄩㄥˇ"
        DA95 = "ㄚˋ"
        DA96 = "ㄜˋ"
        DA97 = "ㄝˋ"
        DA98 = "ㄞˋ"
        DA99 = "ㄠˋ"
        DA100 = "ㄡˋ"
        DA101 = "ㄢˋ"
        DA102 = "ㄣˋ"
        DA103 = "ㄤˋ"
        DA104 = "ㄦˋ"
        DA105 = "ㄧˋ"
        DA106 = "ㄧㄚˋ"
        DA107 = "ㄧㄝˋ"
        DA108 = "ㄧㄠˋ"
        DA109 = "ㄧㄡˋ"
        DA110 = "ㄧㄢˋ"
        DA111 = "ㄧㄣˋ"
        DA112 = "ㄧㄤˋ"
        DA113 = "ㄧㄥˋ"
        DA114 = "ㄨˋ"
        DA115 = "ㄨㄚˋ"
        DA116 = "ㄨㄛˋ"
        DA117 = "ㄨㄞˋ"
        DA118 = "ㄨㄟˋ"
        DA119 = "ㄨㄢˋ"
        DA120 = "ㄨㄣˋ"
        DA121 = "ㄨㄤˋ"
        DA122 = "ㄨㄥˋ"
        DA123 = "ㄩˋ"
        DA124 = "ㄩㄝˋ"
        DA125 = "ㄩㄢˋ"
        DA126 = "ㄩㄣˋ"
        DA127 = "ㄩㄥˋ"
        DA128 = "ㄅ"
        DA129 = "ㄅㄚ"
        DA130 = "ㄅㄛ"
        DA131 = "ㄅㄞ"
        DA132 = "ㄅㄟ"
        DA133 = "ㄅㄠ"
        DA134 = "ㄅㄢ"
        DA135 = "ㄅㄣ"
        DA136 = "ㄅㄤ"
        DA137 = "ㄅㄥ"
        DA138 = "ㄅㄧ"
        DA139 = "ㄅㄧㄝ"
        DA140 = "ㄅㄧㄠ"
        DA141 = "ㄅㄧㄢ"
        DA142 = "ㄅㄧㄣ"
        DA143 = "ㄅㄧㄥ"
        DA144 = "ㄅㄨ"
        DA145 = "ㄅㄚ˙"
        DA146 = "ㄅㄚˊ"
        DA147 = "ㄅㄛˊ"
        DA148 = "ㄅㄞˊ"
        DA149 = "ㄅㄠˊ"
        DA150 = "ㄅㄥˊ"
        DA151 = "ㄅㄧˊ"
        DA152 = "ㄅㄧㄝˊ"
        DA153 = "ㄅㄨˊ"
        DA154 = "ㄅㄚˇ"
        DA155 = "ㄅㄛˇ"
        DA156 = "ㄅㄞˇ"
        DA157 = "ㄅㄟˇ"
        DA158 = "ㄅㄠˇ"
        DA159 = "ㄅㄢˇ"
        DA160 = "ㄅㄣˇ"
        DA161 = "ㄅㄤˇ"
        DA162 = "ㄅㄥˇ"
        DA163 = "ㄅㄧˇ"
        DA164 = "ㄅㄧㄝˇ"
        DA165 = "ㄅㄧㄠˇ"
        DA166 = "ㄅㄧㄢˇ"
        DA167 = "ㄅㄧㄥˇ"
        DA168 = "ㄅㄨˇ"
        DA169 = "ㄅㄚˋ"
        DA170 = "ㄅㄛˋ"
        DA171 = "ㄅㄞˋ"
        DA172 = "ㄅㄟˋ"
        DA173 = "ㄅㄠˋ"
        DA174 = "ㄅㄢˋ"
        DA175 = "ㄅㄣˋ"
        DA176 = "ㄅㄤˋ"
        DA177 = "ㄅㄥˋ"
        DA178 = "ㄅㄧˋ"
        DA179 = "ㄅㄧㄝˋ"
        DA180 = "ㄅㄧㄠˋ"
        DA181 = "ㄅㄧㄢˋ"
        DA182 = "ㄅㄧㄣˋ"
        DA183 = "ㄅㄧㄥˋ"
        DA184 = "ㄅㄨˋ"
        DA185 = "ㄆ"
        DA186 = "ㄆㄚ"
        DA187 = "ㄆㄛ"
        DA188 = "ㄆㄞ"
        DA189 = "ㄆㄟ"
        DA190 = "ㄆㄠ"
        DA191 = "ㄆㄡ"
        DA192 = "ㄆㄢ"
        DA193 = "ㄆㄣ"
        DA194 = "ㄆㄤ"
        DA195 = "ㄆㄥ"
        DA196 = "ㄆㄧ"
        DA197 = "ㄆㄧㄝ"
        DA198 = "ㄆㄧㄠ"
        DA199 = "ㄆㄧㄢ"
        DA200 = "ㄆㄧㄣ"
        DA201 = "ㄆㄧㄥ"
        DA202 = "ㄆㄨ"
        DA203 = "ㄆㄚˊ"
        DA204 = "ㄆㄛˊ"
        DA205 = "ㄆㄞˊ"
        DA206 = "ㄆㄟˊ"
        DA207 = "ㄆㄠˊ"
        DA208 = "ㄆㄡˊ"
        DA209 = "ㄆㄢˊ"
        DA210 = "ㄆㄣˊ"
        DA211 = "ㄆㄤˊ"
        DA212 = "ㄆㄥˊ"
        DA213 = "ㄆㄧˊ"
        DA214 = "ㄆㄧㄠˊ"
        DA215 = "ㄆㄧㄢˊ"
        DA216 = "ㄆㄧㄣˊ"
        DA217 = "ㄆㄧㄥˊ"
        DA218 = "ㄆㄨˊ"
        DA219 = "ㄆㄛˇ"
        DA220 = "ㄆㄞˇ"
        DA221 = "ㄆㄟˇ"
        DA222 = "ㄆㄠˇ"
        DA223 = "ㄆㄡˇ"
        DA224 = "ㄆㄢˇ"
        DA225 = "ㄆㄣˇ"
        DA226 = "ㄆㄤˇ"
        DA227 = "ㄆㄥˇ"
        DA228 = "ㄆㄧˇ"
        DA229 = "ㄆㄧㄝˇ"
        DA230 = "ㄆㄧㄠˇ"
        DA231 = "ㄆㄧㄣˇ"
        DA232 = "ㄆㄧㄥˇ"
        DA233 = "ㄆㄨˇ"
        DA234 = "ㄆㄚˋ"
        DA235 = "ㄆㄛˋ"
        DA236 = "ㄆㄞˋ"
        DA237 = "ㄆㄟˋ"
        DA238 = "ㄆㄠˋ"
        DA239 = "ㄆㄢˋ"
        DA240 = "ㄆㄤˋ"
        DA241 = "ㄆㄥˋ"
        DA242 = "ㄆㄧˋ"
        DA243 = "ㄆㄧㄠˋ"
        DA244 = "ㄆㄧㄢˋ"
        DA245 = "ㄆㄧㄣˋ"
        DA246 = "ㄆㄨˋ"
        DA247 = "ㄇ"
        DA248 = "ㄇㄚ"
        DA249 = "ㄇㄛ"
        DA250 = "ㄇㄠ"
        DA251 = "ㄇㄣ"
        DA252 = "ㄇㄧ"
        DA253 = "ㄇㄧㄝ"
        DA254 = "ㄇㄧㄠ"
        DA255 = "ㄇㄧㄡ"
        DA256 = "ㄇㄚ˙"
        DA257 = "ㄇㄜ˙"
        DA258 = "ㄇㄚˊ"
        DA259 = "ㄇㄛˊ"
        DA260 = "ㄇㄞˊ"
        DA261 = "ㄇㄟˊ"
        DA262 = "ㄇㄠˊ"
        DA263 = "ㄇㄡˊ"
        DA264 = "ㄇㄢˊ"
        DA265 = "ㄇㄣˊ"
        DA266 = "ㄇㄤˊ"
        DA267 = "ㄇㄥˊ"
        DA268 = "ㄇㄧˊ"
        DA269 = "ㄇㄧㄠˊ"
        DA270 = "ㄇㄧㄢˊ"
        DA271 = "ㄇㄧㄣˊ"
        DA272 = "ㄇㄧㄥˊ"
        DA273 = "ㄇㄨˊ"
        DA274 = "ㄇㄚˇ"
        DA275 = "ㄇㄛˇ"
        DA276 = "ㄇㄞˇ"
        DA277 = "ㄇㄟˇ"
        DA278 = "ㄇㄠˇ"
        DA279 = "ㄇㄡˇ"
        DA280 = "ㄇㄢˇ"
        DA281 = "ㄇㄣˇ"
        DA282 = "ㄇㄤˇ"
        DA283 = "ㄇㄥˇ"
        DA284 = "ㄇㄧˇ"
        DA285 = "ㄇㄧㄠˇ"
        DA286 = "ㄇㄧㄢˇ"
        DA287 = "ㄇㄧㄣˇ"
        DA288 = "ㄇㄧㄥˇ"
        DA289 = "ㄇㄨˇ"
        DA290 = "ㄇㄚˋ"
        DA291 = "ㄇㄛˋ"
        DA292 = "ㄇㄞˋ"
        DA293 = "ㄇㄟˋ"
        DA294 = "ㄇㄠˋ"
        DA295 = "ㄇㄢˋ"
        DA296 = "ㄇㄣˋ"
        DA297 = "ㄇㄥˋ"
        DA298 = "ㄇㄧˋ"
        DA299 = "ㄇㄧㄝˋ"
        DA300 = "ㄇㄧㄠˋ"
        DA301 = "ㄇㄧㄡˋ"
        DA302 = "ㄇㄧㄢˋ"
        DA303 = "ㄇㄧㄥˋ"
        DA304 = "ㄇㄨˋ"
        DA305 = "ㄈ"
        DA306 = "ㄈㄚ"
        DA307 = "ㄈㄟ"
        DA308 = "ㄈㄢ"
        DA309 = "ㄈㄣ"
        DA310 = "ㄈㄤ"
        DA311 = "ㄈㄥ"
        DA312 = "ㄈㄨ"
        DA313 = "ㄈㄚˊ"
        DA314 = "ㄈㄛˊ"
        DA315 = "ㄈㄟˊ"
        DA316 = "ㄈㄡˊ"
        DA317 = "ㄈㄢˊ"
        DA318 = "ㄈㄣˊ"
        DA319 = "ㄈㄤˊ"
        DA320 = "ㄈㄥˊ"
        DA321 = "ㄈㄨˊ"
        DA322 = "ㄈㄚˇ"
        DA323 = "ㄈㄟˇ"
        DA324 = "ㄈㄡˇ"
        DA325 = "ㄈㄢˇ"
        DA326 = "ㄈㄣˇ"
        DA327 = "ㄈㄤˇ"
        DA328 = "ㄈㄥˇ"
        DA329 = "ㄈㄨˇ"
        DA330 = "ㄈㄚˋ"
        DA331 = "ㄈㄟˋ"
        DA332 = "ㄈㄢˋ"
        DA333 = "ㄈㄣˋ"
        DA334 = "ㄈㄤˋ"
        DA335 = "ㄈㄥˋ"
        DA336 = "ㄈㄧㄠˋ"
        DA337 = "ㄈㄨˋ"
        DA338 = "ㄈㄨㄥˋ"
        DA339 = "ㄉ"
        DA340 = "ㄉㄚ"
        DA341 = "ㄉㄞ"
        DA342 = "ㄉㄠ"
        DA343 = "ㄉㄡ"
        DA344 = "ㄉㄢ"
        DA345 = "ㄉㄤ"
        DA346 = "ㄉㄥ"
        DA347 = "ㄉㄧ"
        DA348 = "ㄉㄧㄚ"
        DA349 = "ㄉㄧㄝ"
        DA350 = "ㄉㄧㄠ"
        DA351 = "ㄉㄧㄡ"
        DA352 = "ㄉㄧㄢ"
        DA353 = "ㄉㄧㄥ"
        DA354 = "ㄉㄨ"
        DA355 = "ㄉㄨㄛ"
        DA356 = "ㄉㄨㄟ"
        DA357 = "ㄉㄨㄢ"
        DA358 = "ㄉㄨㄣ"
        DA359 = "ㄉㄨㄥ"
        DA360 = "ㄉㄜ˙"
        DA361 = "ㄉㄚˊ"
        DA362 = "ㄉㄜˊ"
        DA363 = "ㄉㄧˊ"
        DA364 = "ㄉㄧㄝˊ"
        DA365 = "ㄉㄨˊ"
        DA366 = "ㄉㄨㄛˊ"
        DA367 = "ㄉㄚˇ"
        DA368 = "ㄉㄞˇ"
        DA369 = "ㄉㄟˇ"
        DA370 = "ㄉㄠˇ"
        DA371 = "ㄉㄡˇ"
        DA372 = "ㄉㄢˇ"
        DA373 = "ㄉㄤˇ"
        DA374 = "ㄉㄥˇ"
        DA375 = "ㄉㄧˇ"
        DA376 = "ㄉㄧㄠˇ"
        DA377 = "ㄉㄧㄢˇ"
        DA378 = "ㄉㄧㄥˇ"
        DA379 = "ㄉㄨˇ"
        DA380 = "ㄉㄨㄛˇ"
        DA381 = "ㄉㄨㄢˇ"
        DA382 = "ㄉㄨㄣˇ"
        DA383 = "ㄉㄨㄥˇ"
        DA384 = "ㄉㄚˋ"
        DA385 = "ㄉㄞˋ"
        DA386 = "ㄉㄠˋ"
        DA387 = "ㄉㄡˋ"
        DA388 = "ㄉㄢˋ"
        DA389 = "ㄉㄤˋ"
        DA390 = "ㄉㄥˋ"
        DA391 = "ㄉㄧˋ"
        DA392 = "ㄉㄧㄠˋ"
        DA393 = "ㄉㄧㄢˋ"
        DA394 = "ㄉㄧㄥˋ"
        DA395 = "ㄉㄨˋ"
        DA396 = "ㄉㄨㄛˋ"
        DA397 = "ㄉㄨㄟˋ"
        DA398 = "ㄉㄨㄢˋ"
        DA399 = "ㄉㄨㄣˋ"
        DA400 = "ㄉㄨㄥˋ"
        DA401 = "ㄊ"
        DA402 = "ㄊㄚ"
        DA403 = "ㄊㄞ"
        DA404 = "ㄊㄠ"
        DA405 = "ㄊㄡ"
        DA406 = "ㄊㄢ"
        DA407 = "ㄊㄤ"
        DA408 = "ㄊㄧ"
        DA409 = "ㄊㄧㄝ"
        DA410 = "ㄊㄧㄠ"
        DA411 = "ㄊㄧㄢ"
        DA412 = "ㄊㄧㄥ"
        DA413 = "ㄊㄨ"
        DA414 = "ㄊㄨㄛ"
        DA415 = "ㄊㄨㄟ"
        DA416 = "ㄊㄨㄢ"
        DA417 = "ㄊㄨㄣ"
        DA418 = "ㄊㄨㄥ"
        DA419 = "ㄊㄡ˙"
        DA420 = "ㄊㄞˊ"
        DA421 = "ㄊㄠˊ"
        DA422 = "ㄊㄡˊ"
        DA423 = "ㄊㄢˊ"
        DA424 = "ㄊㄤˊ"
        DA425 = "ㄊㄥˊ"
        DA426 = "ㄊㄧˊ"
        DA427 = "ㄊㄧㄠˊ"
        DA428 = "ㄊㄧㄢˊ"
        DA429 = "ㄊㄧㄥˊ"
        DA430 = "ㄊㄨˊ"
        DA431 = "ㄊㄨㄛˊ"
        DA432 = "ㄊㄨㄟˊ"
        DA433 = "ㄊㄨㄢˊ"
        DA434 = "ㄊㄨㄣˊ"
        DA435 = "ㄊㄨㄥˊ"
        DA436 = "ㄊㄚˇ"
        DA437 = "ㄊㄠˇ"
        DA438 = "ㄊㄡˇ"
        DA439 = "ㄊㄢˇ"
        DA440 = "ㄊㄤˇ"
        DA441 = "ㄊㄧˇ"
        DA442 = "ㄊㄧㄝˇ"
        DA443 = "ㄊㄧㄠˇ"
        DA444 = "ㄊㄧㄢˇ"
        DA445 = "ㄊㄧㄥˇ"
        DA446 = "ㄊㄨˇ"
        DA447 = "ㄊㄨㄛˇ"
        DA448 = "ㄊㄨㄟˇ"
        DA449 = "ㄊㄨㄣˇ"
        DA450 = "ㄊㄨㄥˇ"
        DA451 = "ㄊㄚˋ"
        DA452 = "ㄊㄜˋ"
        DA453 = "ㄊㄞˋ"
        DA454 = "ㄊㄠˋ"
        DA455 = "ㄊㄡˋ"
        DA456 = "ㄊㄢˋ"
        DA457 = "ㄊㄤˋ"
        DA458 = "ㄊㄧˋ"
        DA459 = "ㄊㄧㄝˋ"
        DA460 = "ㄊㄧㄠˋ"
        DA461 = "ㄊㄧㄢˋ"
        DA462 = "ㄊㄧㄥˋ"
        DA463 = "ㄊㄨˋ"
        DA464 = "ㄊㄨㄛˋ"
        DA465 = "ㄊㄨㄟˋ"
        DA466 = "ㄊㄨㄢˋ"
        DA467 = "ㄊㄨㄣˋ"
        DA468 = "ㄊㄨㄥˋ"
        DA469 = "ㄋ"
        DA470 = "ㄋㄜ"
        DA471 = "ㄋㄠ"
        DA472 = "ㄋㄢ"
        DA473 = "ㄋㄤ"
        DA474 = "ㄋㄧㄝ"
        DA475 = "ㄋㄚˊ"
        DA476 = "ㄋㄞˊ"
        DA477 = "ㄋㄠˊ"
        DA478 = "ㄋㄡˊ"
        DA479 = "ㄋㄢˊ"
        DA480 = "ㄋㄤˊ"
        DA481 = "ㄋㄥˊ"
        DA482 = "ㄋㄧˊ"
        DA483 = "ㄋㄧㄝˊ"
        DA484 = "ㄋㄧㄢˊ"
        DA485 = "ㄋㄧㄣˊ"
        DA486 = "ㄋㄧㄤˊ"
        DA487 = "ㄋㄧㄥˊ"
        DA488 = "ㄋㄨˊ"
        DA489 = "ㄋㄨㄛˊ"
        DA490 = "ㄋㄨㄥˊ"
        DA491 = "ㄋㄚˇ"
        DA492 = "ㄋㄞˇ"
        DA493 = "ㄋㄟˇ"
        DA494 = "ㄋㄠˇ"
        DA495 = "ㄋㄢˇ"
        DA496 = "ㄋㄤˇ"
        DA497 = "ㄋㄧˇ"
        DA498 = "ㄋㄧㄠˇ"
        DA499 = "ㄋㄧㄡˇ"
        DA500 = "ㄋㄧㄢˇ"
        DA501 = "ㄋㄧㄣˇ"
        DA502 = "ㄋㄧㄥˇ"
        DA503 = "ㄋㄨˇ"
        DA504 = "ㄋㄨㄛˇ"
        DA505 = "ㄋㄨㄢˇ"
        DA506 = "ㄋㄩˇ"
        DA507 = "ㄋㄚˋ"
        DA508 = "ㄋㄞˋ"
        DA509 = "ㄋㄟˋ"
        DA510 = "ㄋㄠˋ"
        DA511 = "ㄋㄡˋ"
        DA512 = "ㄋㄢˋ"
        DA513 = "ㄋㄣˋ"
        DA514 = "ㄋㄤˋ"
        DA515 = "ㄋㄥˋ"
        DA516 = "ㄋㄧˋ"
        DA517 = "ㄋㄧㄝˋ"
        DA518 = "ㄋㄧㄠˋ"
        DA519 = "ㄋㄧㄡˋ"
        DA520 = "ㄋㄧㄢˋ"
        DA521 = "ㄋㄧㄤˋ"
        DA522 = "ㄋㄧㄥˋ"
        DA523 = "ㄋㄨˋ"
        DA524 = "ㄋㄨㄛˋ"
        DA525 = "ㄋㄨㄥˋ"
        DA526 = "ㄋㄩˋ"
        DA527 = "ㄋㄩㄝˋ"
        DA528 = "ㄌ"
        DA529 = "ㄌㄚ"
        DA530 = "ㄌㄟ"
        DA531 = "ㄌㄠ"
        DA532 = "ㄌㄡ"
        DA533 = "ㄌㄤ"
        DA534 = "ㄌㄧ"
        DA535 = "ㄌㄧㄝ"
        DA536 = "ㄌㄧㄠ"
        DA537 = "ㄌㄧㄡ"
        DA538 = "ㄌㄧㄣ"
        DA539 = "ㄌㄨ"
        DA540 = "ㄌㄨㄛ"
        DA541 = "ㄌㄨㄣ"
        DA542 = "ㄌㄚ˙"
        DA543 = "ㄌㄜ˙"
        DA544 = "ㄌㄚˊ"
        DA545 = "ㄌㄞˊ"
        DA546 = "ㄌㄟˊ"
        DA547 = "ㄌㄠˊ"
        DA548 = "ㄌㄡˊ"
        DA549 = "ㄌㄢˊ"
        DA550 = "ㄌㄤˊ"
        DA551 = "ㄌㄥˊ"
        DA552 = "ㄌㄧˊ"
        DA553 = "ㄌㄧㄠˊ"
        DA554 = "ㄌㄧㄡˊ"
        DA555 = "ㄌㄧㄢˊ"
        DA556 = "ㄌㄧㄣˊ"
        DA557 = "ㄌㄧㄤˊ"
        DA558 = "ㄌㄧㄥˊ"
        DA559 = "ㄌㄨˊ"
        DA560 = "ㄌㄨㄛˊ"
        DA561 = "ㄌㄨㄢˊ"
        DA562 = "ㄌㄨㄣˊ"
        DA563 = "ㄌㄨㄥˊ"
        DA564 = "ㄌㄩˊ"
        DA565 = "ㄌㄩㄢˊ"
        DA566 = "ㄌㄚˇ"
        DA567 = "ㄌㄟˇ"
        DA568 = "ㄌㄠˇ"
        DA569 = "ㄌㄡˇ"
        DA570 = "ㄌㄢˇ"
        DA571 = "ㄌㄤˇ"
        DA572 = "ㄌㄥˇ"
        DA573 = "ㄌㄧˇ"
        DA574 = "ㄌㄧㄚˇ"
        DA575 = "ㄌㄧㄠˇ"
        DA576 = "ㄌㄧㄡˇ"
        DA577 = "ㄌㄧㄢˇ"
        DA578 = "ㄌㄧㄣˇ"
        DA579 = "ㄌㄧㄤˇ"
        DA580 = "ㄌㄧㄥˇ"
        DA581 = "ㄌㄨˇ"
        DA582 = "ㄌㄨㄛˇ"
        DA583 = "ㄌㄨㄢˇ"
        DA584 = "ㄌㄨㄣˇ"
        DA585 = "ㄌㄨㄥˇ"
        DA586 = "ㄌㄩˇ"
        DA587 = "ㄌㄩㄢˇ"
        DA588 = "ㄌㄚˋ"
        DA589 = "ㄌㄜˋ"
        DA590 = "ㄌㄞˋ"
        DA591 = "ㄌㄟˋ"
        DA592 = "ㄌㄠˋ"
        DA593 = "ㄌㄡˋ"
        DA594 = "ㄌㄢˋ"
        DA595 = "ㄌㄤˋ"
        DA596 = "ㄌㄥˋ"
        DA597 = "ㄌㄧˋ"
        DA598 = "ㄌㄧㄝˋ"
        DA599 = "ㄌㄧㄠˋ"
        DA600 = "ㄌㄧㄡˋ"
        DA601 = "ㄌㄧㄢˋ"
        DA602 = "ㄌㄧㄣˋ"
        DA603 = "ㄌㄧㄤˋ"
        DA604 = "ㄌㄧㄥˋ"
        DA605 = "ㄌㄨˋ"
        DA606 = "ㄌㄨㄛˋ"
        DA607 = "ㄌㄨㄢˋ"
        DA608 = "ㄌㄨㄣˋ"
        DA609 = "ㄌㄨㄥˋ"
        DA610 = "ㄌㄩˋ"
        DA611 = "ㄌㄩㄝˋ"
        DA612 = "ㄍ"
        DA613 = "ㄍㄚ"
        DA614 = "ㄍㄜ"
        DA615 = "ㄍㄞ"
        DA616 = "ㄍㄠ"
        DA617 = "ㄍㄡ"
        DA618 = "ㄍㄢ"
        DA619 = "ㄍㄣ"
        DA620 = "ㄍㄤ"
        DA621 = "ㄍㄥ"
        DA622 = "ㄍㄨ"
        DA623 = "ㄍㄨㄚ"
        DA624 = "ㄍㄨㄛ"
        DA625 = "ㄍㄨㄞ"
        DA626 = "ㄍㄨㄟ"
        DA627 = "ㄍㄨㄢ"
        DA628 = "ㄍㄨㄤ"
        DA629 = "ㄍㄨㄥ"
        DA630 = "ㄍㄜ˙"
        DA631 = "ㄍㄚˊ"
        DA632 = "ㄍㄜˊ"
        DA633 = "ㄍㄣˊ"
        DA634 = "ㄍㄨˊ"
        DA635 = "ㄍㄨㄛˊ"
        DA636 = "ㄍㄜˇ"
        DA637 = "ㄍㄞˇ"
        DA638 = "ㄍㄟˇ"
        DA639 = "ㄍㄠˇ"
        DA640 = "ㄍㄡˇ"
        DA641 = "ㄍㄢˇ"
        DA642 = "ㄍㄣˇ"
        DA643 = "ㄍㄤˇ"
        DA644 = "ㄍㄥˇ"
        DA645 = "ㄍㄨˇ"
        DA646 = "ㄍㄨㄚˇ"
        DA647 = "ㄍㄨㄛˇ"
        DA648 = "ㄍㄨㄞˇ"
        DA649 = "ㄍㄨㄟˇ"
        DA650 = "ㄍㄨㄢˇ"
        DA651 = "ㄍㄨㄣˇ"
        DA652 = "ㄍㄨㄤˇ"
        DA653 = "ㄍㄨㄥˇ"
        DA654 = "ㄍㄚˋ"
        DA655 = "ㄍㄜˋ"
        DA656 = "ㄍㄞˋ"
        DA657 = "ㄍㄠˋ"
        DA658 = "ㄍㄡˋ"
        DA659 = "ㄍㄢˋ"
        DA660 = "ㄍㄣˋ"
        DA661 = "ㄍㄤˋ"
        DA662 = "ㄍㄥˋ"
        DA663 = "ㄍㄨˋ"
        DA664 = "ㄍㄨㄚˋ"
        DA665 = "ㄍㄨㄛˋ"
        DA666 = "ㄍㄨㄞˋ"
        DA667 = "ㄍㄨㄟˋ"
        DA668 = "ㄍㄨㄢˋ"
        DA669 = "ㄍㄨㄣˋ"
        DA670 = "ㄍㄨㄤˋ"
        DA671 = "ㄍㄨㄥˋ"
        DA672 = "ㄎ"
        DA673 = "ㄎㄚ"
        DA674 = "ㄎㄜ"
        DA675 = "ㄎㄞ"
        DA676 = "ㄎㄠ"
        DA677 = "ㄎㄡ"
        DA678 = "ㄎㄢ"
        DA679 = "ㄎㄤ"
        DA680 = "ㄎㄥ"
        DA681 = "ㄎㄨ"
        DA682 = "ㄎㄨㄚ"
        DA683 = "ㄎㄨㄞ"
        DA684 = "ㄎㄨㄟ"
        DA685 = "ㄎㄨㄢ"
        DA686 = "ㄎㄨㄣ"
        DA687 = "ㄎㄨㄤ"
        DA688 = "ㄎㄨㄥ"
        DA689 = "ㄎㄜˊ"
        DA690 = "ㄎㄤˊ"
        DA691 = "ㄎㄨㄟˊ"
        DA692 = "ㄎㄨㄤˊ"
        DA693 = "ㄎㄚˇ"
        DA694 = "ㄎㄜˇ"
        DA695 = "ㄎㄞˇ"
        DA696 = "ㄎㄠˇ"
        DA697 = "ㄎㄡˇ"
        DA698 = "ㄎㄢˇ"
        DA699 = "ㄎㄣˇ"
        DA700 = "ㄎㄤˇ"
        DA701 = "ㄎㄥˇ"
        DA702 = "ㄎㄨˇ"
        DA703 = "ㄎㄨㄚˇ"
        DA704 = "ㄎㄨㄛˇ"
        DA705 = "ㄎㄨㄞˇ"
        DA706 = "ㄎㄨㄟˇ"
        DA707 = "ㄎㄨㄢˇ"
        DA708 = "ㄎㄨㄣˇ"
        DA709 = "ㄎㄨㄤˇ"
        DA710 = "ㄎㄨㄥˇ"
        DA711 = "ㄎㄚˋ"
        DA712 = "ㄎㄜˋ"
        DA713 = "ㄎㄞˋ"
        DA714 = "ㄎㄠˋ"
        DA715 = "ㄎㄡˋ"
        DA716 = "ㄎㄢˋ"
        DA717 = "ㄎㄣˋ"
        DA718 = "ㄎㄤˋ"
        DA719 = "ㄎㄨˋ"
        DA720 = "ㄎㄨㄚˋ"
        DA721 = "ㄎㄨㄛˋ"
        DA722 = "ㄎㄨㄞˋ"
        DA723 = "ㄎㄨㄟˋ"
        DA724 = "ㄎㄨㄣˋ"
        DA725 = "ㄎㄨㄤˋ"
        DA726 = "ㄎㄨㄥˋ"
        DA727 = "ㄏ"
        DA728 = "ㄏㄚ"
        DA729 = "ㄏㄜ"
        DA730 = "ㄏㄞ"
        DA731 = "ㄏㄟ"
        DA732 = "ㄏㄠ"
        DA733 = "ㄏㄡ"
        DA734 = "ㄏㄢ"
        DA735 = "ㄏㄤ"
        DA736 = "ㄏㄥ"
        DA737 = "ㄏㄨ"
        DA738 = "ㄏㄨㄚ"
        DA739 = "ㄏㄨㄛ"
        DA740 = "ㄏㄨㄟ"
        DA741 = "ㄏㄨㄢ"
        DA742 = "ㄏㄨㄣ"
        DA743 = "ㄏㄨㄤ"
        DA744 = "ㄏㄨㄥ"
        DA745 = "ㄏㄨㄛ˙"
        DA746 = "ㄏㄚˊ"
        DA747 = "ㄏㄜˊ"
        DA748 = "ㄏㄞˊ"
        DA749 = "ㄏㄠˊ"
        DA750 = "ㄏㄡˊ"
        DA751 = "ㄏㄢˊ"
        DA752 = "ㄏㄣˊ"
        DA753 = "ㄏㄤˊ"
        DA754 = "ㄏㄥˊ"
        DA755 = "ㄏㄨˊ"
        DA756 = "ㄏㄨㄚˊ"
        DA757 = "ㄏㄨㄛˊ"
        DA758 = "ㄏㄨㄞˊ"
        DA759 = "ㄏㄨㄟˊ"
        DA760 = "ㄏㄨㄢˊ"
        DA761 = "ㄏㄨㄣˊ"
        DA762 = "ㄏㄨㄤˊ"
        DA763 = "ㄏㄨㄥˊ"
        DA764 = "ㄏㄚˇ"
        DA765 = "ㄏㄞˇ"
        DA766 = "ㄏㄟˇ"
        DA767 = "ㄏㄠˇ"
        DA768 = "ㄏㄡˇ"
        DA769 = "ㄏㄢˇ"
        DA770 = "ㄏㄣˇ"
        DA771 = "ㄏㄤˇ"
        DA772 = "ㄏㄨˇ"
        DA773 = "ㄏㄨㄛˇ"
        DA774 = "ㄏㄨㄟˇ"
        DA775 = "ㄏㄨㄢˇ"
        DA776 = "ㄏㄨㄣˇ"
        DA777 = "ㄏㄨㄤˇ"
        DA778 = "ㄏㄨㄥˇ"
        DA779 = "ㄏㄜˋ"
        DA780 = "ㄏㄞˋ"
        DA781 = "ㄏㄠˋ"
        DA782 = "ㄏㄡˋ"
        DA783 = "ㄏㄢˋ"
        DA784 = "ㄏㄣˋ"
        DA785 = "ㄏㄤˋ"
        DA786 = "ㄏㄥˋ"
        DA787 = "ㄏㄨˋ"
        DA788 = "ㄏㄨㄚˋ"
        DA789 = "ㄏㄨㄛˋ"
        DA790 = "ㄏㄨㄞˋ"
        DA791 = "ㄏㄨㄟˋ"
        DA792 = "ㄏㄨㄢˋ"
        DA793 = "ㄏㄨㄣˋ"
        DA794 = "ㄏㄨㄤˋ"
        DA795 = "ㄏㄨㄥˋ"
        DA796 = "ㄐ"
        DA797 = "ㄐㄧ"
        DA798 = "ㄐㄧㄚ"
        DA799 = "ㄐㄧㄝ"
        DA800 = "ㄐㄧㄠ"
        DA801 = "ㄐㄧㄡ"
        DA802 = "ㄐㄧㄢ"
        DA803 = "ㄐㄧㄣ"
        DA804 = "ㄐㄧㄤ"
        DA805 = "ㄐㄧㄥ"
        DA806 = "ㄐㄩ"
        DA807 = "ㄐㄩㄝ"
        DA808 = "ㄐㄩㄢ"
        DA809 = "ㄐㄩㄣ"
        DA810 = "ㄐㄩㄥ"
        DA811 = "ㄐㄧˊ"
        DA812 = "ㄐㄧㄚˊ"
        DA813 = "ㄐㄧㄝˊ"
        DA814 = "ㄐㄧㄠˊ"
        DA815 = "ㄐㄩˊ"
        DA816 = "ㄐㄩㄝˊ"
        DA817 = "ㄐㄧˇ"
        DA818 = "ㄐㄧㄚˇ"
        DA819 = "ㄐㄧㄝˇ"
        DA820 = "ㄐㄧㄠˇ"
        DA821 = "ㄐㄧㄡˇ"
        DA822 = "ㄐㄧㄢˇ"
        DA823 = "ㄐㄧㄣˇ"
        DA824 = "ㄐㄧㄤˇ"
        DA825 = "ㄐㄧㄥˇ"
        DA826 = "ㄐㄩˇ"
        DA827 = "ㄐㄩㄝˇ"
        DA828 = "ㄐㄩㄢˇ"
        DA829 = "ㄐㄩㄣˇ"
        DA830 = "ㄐㄩㄥˇ"
        DA831 = "ㄐㄧˋ"
        DA832 = "ㄐㄧㄚˋ"
        DA833 = "ㄐㄧㄝˋ"
        DA834 = "ㄐㄧㄠˋ"
        DA835 = "ㄐㄧㄡˋ"
        DA836 = "ㄐㄧㄢˋ"
        DA837 = "ㄐㄧㄣˋ"
        DA838 = "ㄐㄧㄤˋ"
        DA839 = "ㄐㄧㄥˋ"
        DA840 = "ㄐㄩˋ"
        DA841 = "ㄐㄩㄝˋ"
        DA842 = "ㄐㄩㄢˋ"
        DA843 = "ㄐㄩㄣˋ"
        DA844 = "ㄑ"
        DA845 = "ㄑㄧ"
        DA846 = "ㄑㄧㄚ"
        DA847 = "ㄑㄧㄝ"
        DA848 = "ㄑㄧㄠ"
        DA849 = "ㄑㄧㄡ"
        DA850 = "ㄑㄧㄢ"
        DA851 = "ㄑㄧㄣ"
        DA852 = "ㄑㄧㄤ"
        DA853 = "ㄑㄧㄥ"
        DA854 = "ㄑㄩ"
        DA855 = "ㄑㄩㄝ"
        DA856 = "ㄑㄩㄢ"
        DA857 = "ㄑㄩㄣ"
        DA858 = "ㄑㄩㄥ"
        DA859 = "ㄑㄧˊ"
        DA860 = "ㄑㄧㄝˊ"
        DA861 = "ㄑㄧㄠˊ"
        DA862 = "ㄑㄧㄡˊ"
        DA863 = "ㄑㄧㄢˊ"
        DA864 = "ㄑㄧㄣˊ"
        DA865 = "ㄑㄧㄤˊ"
        DA866 = "ㄑㄧㄥˊ"
        DA867 = "ㄑㄩˊ"
        DA868 = "ㄑㄩㄝˊ"
        DA869 = "ㄑㄩㄢˊ"
        DA870 = "ㄑㄩㄣˊ"
        DA871 = "ㄑㄩㄥˊ"
        DA872 = "ㄑㄧˇ"
        DA873 = "ㄑㄧㄚˇ"
        DA874 = "ㄑㄧㄝˇ"
        DA875 = "ㄑㄧㄠˇ"
        DA876 = "ㄑㄧㄡˇ"
        DA877 = "ㄑㄧㄢˇ"
        DA878 = "ㄑㄧㄣˇ"
        DA879 = "ㄑㄧㄤˇ"
        DA880 = "ㄑㄧㄥˇ"
        DA881 = "ㄑㄩˇ"
        DA882 = "ㄑㄩㄢˇ"
        DA883 = "ㄑㄧˋ"
        DA884 = "ㄑㄧㄚˋ"
        DA885 = "ㄑㄧㄝˋ"
        DA886 = "ㄑㄧㄠˋ"
        DA887 = "ㄑㄧㄢˋ"
        DA888 = "ㄑㄧㄣˋ"
        DA889 = "ㄑㄧㄤˋ"
        DA890 = "ㄑㄧㄥˋ"
        DA891 = "ㄑㄩˋ"
        DA892 = "ㄑㄩㄝˋ"
        DA893 = "ㄑㄩㄢˋ"
        DA894 = "ㄒ"
        DA895 = "ㄒㄧ"
        DA896 = "ㄒㄧㄚ"
        DA897 = "ㄒㄧㄝ"
        DA898 = "ㄒㄧㄠ"
        DA899 = "ㄒㄧㄡ"
        DA900 = "ㄒㄧㄢ"
        DA901 = "ㄒㄧㄣ"
        DA902 = "ㄒㄧㄤ"
        DA903 = "ㄒㄧㄥ"
        DA904 = "ㄒㄩ"
        DA905 = "ㄒㄩㄝ"
        DA906 = "ㄒㄩㄢ"
        DA907 = "ㄒㄩㄣ"
        DA908 = "ㄒㄩㄥ"
        DA909 = "ㄒㄧˊ"
        DA910 = "ㄒㄧㄚˊ"
        DA911 = "ㄒㄧㄝˊ"
        DA912 = "ㄒㄧㄠˊ"
        DA913 = "ㄒㄧㄢˊ"
        DA914 = "ㄒㄧㄣˊ"
        DA915 = "ㄒㄧㄤˊ"
        DA916 = "ㄒㄧㄥˊ"
        DA917 = "ㄒㄩˊ"
        DA918 = "ㄒㄩㄝˊ"
        DA919 = "ㄒㄩㄢˊ"
        DA920 = "ㄒㄩㄣˊ"
        DA921 = "ㄒㄩㄥˊ"
        DA922 = "ㄒㄧˇ"
        DA923 = "ㄒㄧㄝˇ"
        DA924 = "ㄒㄧㄠˇ"
        DA925 = "ㄒㄧㄡˇ"
        DA926 = "ㄒㄧㄢˇ"
        DA927 = "ㄒㄧㄣˇ"
        DA928 = "ㄒㄧㄤˇ"
        DA929 = "ㄒㄧㄥˇ"
        DA930 = "ㄒㄩˇ"
        DA931 = "ㄒㄩㄝˇ"
        DA932 = "ㄒㄩㄢˇ"
        DA933 = "ㄒㄧˋ"
        DA934 = "ㄒㄧㄚˋ"
        DA935 = "ㄒㄧㄝˋ"
        DA936 = "ㄒㄧㄠˋ"
        DA937 = "ㄒㄧㄡˋ"
        DA938 = "ㄒㄧㄢˋ"
        DA939 = "ㄒㄧㄣˋ"
        DA940 = "ㄒㄧㄤˋ"
        DA941 = "ㄒㄧㄥˋ"
        DA942 = "ㄒㄩˋ"
        DA943 = "ㄒㄩㄝˋ"
        DA944 = "ㄒㄩㄢˋ"
        DA945 = "ㄒㄩㄣˋ"
        DA946 = "ㄒㄩㄥˋ"
        DA947 = "ㄓ"
        DA948 = "ㄓㄚ"
        DA949 = "ㄓㄜ"
        DA950 = "ㄓㄞ"
        DA951 = "ㄓㄠ"
        DA952 = "ㄓㄡ"
        DA953 = "ㄓㄢ"
        DA954 = "ㄓㄣ"
        DA955 = "ㄓㄤ"
        DA956 = "ㄓㄥ"
        DA957 = "ㄓㄨ"
        DA958 = "ㄓㄨㄚ"
        DA959 = "ㄓㄨㄛ"
        DA960 = "ㄓㄨㄞ"
        DA961 = "ㄓㄨㄟ"
        DA962 = "ㄓㄨㄢ"
        DA963 = "ㄓㄨㄣ"
        DA964 = "ㄓㄨㄤ"
        DA965 = "ㄓㄨㄥ"
        DA966 = "ㄓㄜ˙"
        DA967 = "ㄓˊ"
        DA968 = "ㄓㄚˊ"
        DA969 = "ㄓㄜˊ"
        DA970 = "ㄓㄞˊ"
        DA971 = "ㄓㄠˊ"
        DA972 = "ㄓㄡˊ"
        DA973 = "ㄓㄨˊ"
        DA974 = "ㄓㄨㄛˊ"
        DA975 = "ㄓˇ"
        DA976 = "ㄓㄚˇ"
        DA977 = "ㄓㄜˇ"
        DA978 = "ㄓㄞˇ"
        DA979 = "ㄓㄠˇ"
        DA980 = "ㄓㄡˇ"
        DA981 = "ㄓㄢˇ"
        DA982 = "ㄓㄣˇ"
        DA983 = "ㄓㄤˇ"
        DA984 = "ㄓㄥˇ"
        DA985 = "ㄓㄨˇ"
        DA986 = "ㄓㄨㄚˇ"
        DA987 = "ㄓㄨㄞˇ"
        DA988 = "ㄓㄨㄟˇ"
        DA989 = "ㄓㄨㄢˇ"
        DA990 = "ㄓㄨㄣˇ"
        DA991 = "ㄓㄨㄤˇ"
        DA992 = "ㄓㄨㄥˇ"
        DA993 = "ㄓˋ"
        DA994 = "ㄓㄚˋ"
        DA995 = "ㄓㄜˋ"
        DA996 = "ㄓㄞˋ"
        DA997 = "ㄓㄠˋ"
        DA998 = "ㄓㄡˋ"
        DA999 = "ㄓㄢˋ"
        DA1000 = "ㄓㄣˋ"
        DA1001 = "ㄓㄤˋ"
        DA1002 = "ㄓㄥˋ"
        DA1003 = "ㄓㄨˋ"
        DA1004 = "ㄓㄨㄞˋ"
        DA1005 = "ㄓㄨㄟˋ"
        DA1006 = "ㄓㄨㄢˋ"
        DA1007 = "ㄓㄨㄣˋ"
        DA1008 = "ㄓㄨㄤˋ"
        DA1009 = "ㄓㄨㄥˋ"
        DA1010 = "ㄔ"
        DA1011 = "ㄔㄚ"
        DA1012 = "ㄔㄜ"
        DA1013 = "ㄔㄞ"
        DA1014 = "ㄔㄠ"
        DA1015 = "ㄔㄡ"
        DA1016 = "ㄔㄢ"
        DA1017 = "ㄔㄣ"
        DA1018 = "ㄔㄤ"
        DA1019 = "ㄔㄥ"
        DA1020 = "ㄔㄨ"
        DA1021 = "ㄔㄨㄚ"
        DA1022 = "ㄔㄨㄛ"
        DA1023 = "ㄔㄨㄟ"
        DA1024 = "ㄔㄨㄢ"
        DA1025 = "ㄔㄨㄣ"
        DA1026 = "ㄔㄨㄤ"
        DA1027 = "ㄔㄨㄥ"
        DA1028 = "ㄔˊ"
        DA1029 = "ㄔㄚˊ"
        DA1030 = "ㄔㄞˊ"
        DA1031 = "ㄔㄠˊ"
        DA1032 = "ㄔㄡˊ"
        DA1033 = "ㄔㄢˊ"
        DA1034 = "ㄔㄣˊ"
        DA1035 = "ㄔㄤˊ"
        DA1036 = "ㄔㄥˊ"
        DA1037 = "ㄔㄨˊ"
        DA1038 = "ㄔㄨㄞˊ"
        DA1039 = "ㄔㄨㄟˊ"
        DA1040 = "ㄔㄨㄢˊ"
        DA1041 = "ㄔㄨㄣˊ"
        DA1042 = "ㄔㄨㄤˊ"
        DA1043 = "ㄔㄨㄥˊ"
        DA1044 = "ㄔˇ"
        DA1045 = "ㄔㄚˇ"
        DA1046 = "ㄔㄜˇ"
        DA1047 = "ㄔㄠˇ"
        DA1048 = "ㄔㄡˇ"
        DA1049 = "ㄔㄢˇ"
        DA1050 = "ㄔㄣˇ"
        DA1051 = "ㄔㄤˇ"
        DA1052 = "ㄔㄥˇ"
        DA1053 = "ㄔㄨˇ"
        DA1054 = "ㄔㄨㄞˇ"
        DA1055 = "ㄔㄨㄢˇ"
        DA1056 = "ㄔㄨㄣˇ"
        DA1057 = "ㄔㄨㄤˇ"
        DA1058 = "ㄔㄨㄥˇ"
        DA1059 = "ㄔˋ"
        DA1060 = "ㄔㄚˋ"
        DA1061 = "ㄔㄜˋ"
        DA1062 = "ㄔㄞˋ"
        DA1063 = "ㄔㄠˋ"
        DA1064 = "ㄔㄡˋ"
        DA1065 = "ㄔㄢˋ"
        DA1066 = "ㄔㄣˋ"
        DA1067 = "ㄔㄤˋ"
        DA1068 = "ㄔㄥˋ"
        DA1069 = "ㄔㄨˋ"
        DA1070 = "ㄔㄨㄛˋ"
        DA1071 = "ㄔㄨㄞˋ"
        DA1072 = "ㄔㄨㄟˋ"
        DA1073 = "ㄔㄨㄢˋ"
        DA1074 = "ㄔㄨㄤˋ"
        DA1075 = "ㄔㄨㄥˋ"
        DA1076 = "ㄕ"
        DA1077 = "ㄕㄚ"
        DA1078 = "ㄕㄜ"
        DA1079 = "ㄕㄞ"
        DA1080 = "ㄕㄠ"
        DA1081 = "ㄕㄡ"
        DA1082 = "ㄕㄢ"
        DA1083 = "ㄕㄣ"
        DA1084 = "ㄕㄤ"
        DA1085 = "ㄕㄥ"
        DA1086 = "ㄕㄨ"
        DA1087 = "ㄕㄨㄚ"
        DA1088 = "ㄕㄨㄛ"
        DA1089 = "ㄕㄨㄞ"
        DA1090 = "ㄕㄨㄢ"
        DA1091 = "ㄕㄨㄤ"
        DA1092 = "ㄕ˙"
        DA1093 = "ㄕㄤ˙"
        DA1094 = "ㄕˊ"
        DA1095 = "ㄕㄚˊ"
        DA1096 = "ㄕㄜˊ"
        DA1097 = "ㄕㄟˊ"
        DA1098 = "ㄕㄠˊ"
        DA1099 = "ㄕㄡˊ"
        DA1100 = "ㄕㄣˊ"
        DA1101 = "ㄕㄥˊ"
        DA1102 = "ㄕㄨˊ"
        DA1103 = "ㄕㄨㄟˊ"
        DA1104 = "ㄕˇ"
        DA1105 = "ㄕㄚˇ"
        DA1106 = "ㄕㄜˇ"
        DA1107 = "ㄕㄞˇ"
        DA1108 = "ㄕㄠˇ"
        DA1109 = "ㄕㄡˇ"
        DA1110 = "ㄕㄢˇ"
        DA1111 = "ㄕㄣˇ"
        DA1112 = "ㄕㄤˇ"
        DA1113 = "ㄕㄥˇ"
        DA1114 = "ㄕㄨˇ"
        DA1115 = "ㄕㄨㄚˇ"
        DA1116 = "ㄕㄨㄞˇ"
        DA1117 = "ㄕㄨㄟˇ"
        DA1118 = "ㄕㄨㄣˇ"
        DA1119 = "ㄕㄨㄤˇ"
        DA1120 = "ㄕˋ"
        DA1121 = "ㄕㄚˋ"
        DA1122 = "ㄕㄜˋ"
        DA1123 = "ㄕㄞˋ"
        DA1124 = "ㄕㄠˋ"
        DA1125 = "ㄕㄡˋ"
        DA1126 = "ㄕㄢˋ"
        DA1127 = "ㄕㄣˋ"
        DA1128 = "ㄕㄤˋ"
        DA1129 = "ㄕㄥˋ"
        DA1130 = "ㄕㄨˋ"
        DA1131 = "ㄕㄨㄛˋ"
        DA1132 = "ㄕㄨㄞˋ"
        DA1133 = "ㄕㄨㄟˋ"
        DA1134 = "ㄕㄨㄢˋ"
        DA1135 = "ㄕㄨㄣˋ"
        DA1136 = "ㄕㄨㄤˋ"
        DA1137 = "ㄖ"
        DA1138 = "ㄖㄥ"
        DA1139 = "ㄖㄨㄣ"
        DA1140 = "ㄖㄠˊ"
        DA1141 = "ㄖㄡˊ"
        DA1142 = "ㄖㄢˊ"
        DA1143 = "ㄖㄣˊ"
        DA1144 = "ㄖㄤˊ"
        DA1145 = "ㄖㄥˊ"
        DA1146 = "ㄖㄨˊ"
        DA1147 = "ㄖㄨㄟˊ"
        DA1148 = "ㄖㄨㄢˊ"
        DA1149 = "ㄖㄨㄥˊ"
        DA1150 = "ㄖㄜˇ"
        DA1151 = "ㄖㄠˇ"
        DA1152 = "ㄖㄡˇ"
        DA1153 = "ㄖㄢˇ"
        DA1154 = "ㄖㄣˇ"
        DA1155 = "ㄖㄤˇ"
        DA1156 = "ㄖㄥˇ"
        DA1157 = "ㄖㄨˇ"
        DA1158 = "ㄖㄨㄟˇ"
        DA1159 = "ㄖㄨㄢˇ"
        DA1160 = "ㄖㄨㄥˇ"
        DA1161 = "ㄖˋ"
        DA1162 = "ㄖㄜˋ"
        DA1163 = "ㄖㄠˋ"
        DA1164 = "ㄖㄡˋ"
        DA1165 = "ㄖㄣˋ"
        DA1166 = "ㄖㄤˋ"
        DA1167 = "ㄖㄨˋ"
        DA1168 = "ㄖㄨㄛˋ"
        DA1169 = "ㄖㄨㄟˋ"
        DA1170 = "ㄖㄨㄣˋ"
        DA1171 = "ㄗ"
        DA1172 = "ㄗㄚ"
        DA1173 = "ㄗㄞ"
        DA1174 = "ㄗㄠ"
        DA1175 = "ㄗㄡ"
        DA1176 = "ㄗㄢ"
        DA1177 = "ㄗㄤ"
        DA1178 = "ㄗㄥ"
        DA1179 = "ㄗㄨ"
        DA1180 = "ㄗㄨㄟ"
        DA1181 = "ㄗㄨㄢ"
        DA1182 = "ㄗㄨㄣ"
        DA1183 = "ㄗㄨㄥ"
        DA1184 = "ㄗ˙"
        DA1185 = "ㄗㄚˊ"
        DA1186 = "ㄗㄜˊ"
        DA1187 = "ㄗㄟˊ"
        DA1188 = "ㄗㄠˊ"
        DA1189 = "ㄗㄢˊ"
        DA1190 = "ㄗㄨˊ"
        DA1191 = "ㄗㄨㄛˊ"
        DA1192 = "ㄗˇ"
        DA1193 = "ㄗㄜˇ"
        DA1194 = "ㄗㄞˇ"
        DA1195 = "ㄗㄠˇ"
        DA1196 = "ㄗㄡˇ"
        DA1197 = "ㄗㄢˇ"
        DA1198 = "ㄗㄣˇ"
        DA1199 = "ㄗㄤˇ"
        DA1200 = "ㄗㄨˇ"
        DA1201 = "ㄗㄨㄛˇ"
        DA1202 = "ㄗㄨㄟˇ"
        DA1203 = "ㄗㄨㄢˇ"
        DA1204 = "ㄗㄨㄣˇ"
        DA1205 = "ㄗㄨㄥˇ"
        DA1206 = "ㄗˋ"
        DA1207 = "ㄗㄜˋ"
        DA1208 = "ㄗㄞˋ"
        DA1209 = "ㄗㄠˋ"
        DA1210 = "ㄗㄡˋ"
        DA1211 = "ㄗㄢˋ"
        DA1212 = "ㄗㄣˋ"
        DA1213 = "ㄗㄤˋ"
        DA1214 = "ㄗㄥˋ"
        DA1215 = "ㄗㄨㄛˋ"
        DA1216 = "ㄗㄨㄟˋ"
        DA1217 = "ㄗㄨㄢˋ"
        DA1218 = "ㄗㄨㄣˋ"
        DA1219 = "ㄗㄨㄥˋ"
        DA1220 = "ㄘ"
        DA1221 = "ㄘㄚ"
        DA1222 = "ㄘㄞ"
        DA1223 = "ㄘㄠ"
        DA1224 = "ㄘㄢ"
        DA1225 = "ㄘㄣ"
        DA1226 = "ㄘㄤ"
        DA1227 = "ㄘㄥ"
        DA1228 = "ㄘㄨ"
        DA1229 = "ㄘㄨㄛ"
        DA1230 = "ㄘㄨㄟ"
        DA1231 = "ㄘㄨㄢ"
        DA1232 = "ㄘㄨㄣ"
        DA1233 = "ㄘㄨㄥ"
        DA1234 = "ㄘˊ"
        DA1235 = "ㄘㄞˊ"
        DA1236 = "ㄘㄠˊ"
        DA1237 = "ㄘㄢˊ"
        DA1238 = "ㄘㄣˊ"
        DA1239 = "ㄘㄤˊ"
        DA1240 = "ㄘㄥˊ"
        DA1241 = "ㄘㄨˊ"
        DA1242 = "ㄘㄨㄛˊ"
        DA1243 = "ㄘㄨㄟˊ"
        DA1244 = "ㄘㄨㄢˊ"
        DA1245 = "ㄘㄨㄣˊ"
        DA1246 = "ㄘㄨㄥˊ"
        DA1247 = "ㄘˇ"
        DA1248 = "ㄘㄚˇ"
        DA1249 = "ㄘㄞˇ"
        DA1250 = "ㄘㄠˇ"
        DA1251 = "ㄘㄢˇ"
        DA1252 = "ㄘㄨㄛˇ"
        DA1253 = "ㄘㄨㄟˇ"
        DA1254 = "ㄘㄨㄣˇ"
        DA1255 = "ㄘˋ"
        DA1256 = "ㄘㄚˋ"
        DA1257 = "ㄘㄜˋ"
        DA1258 = "ㄘㄞˋ"
        DA1259 = "ㄘㄠˋ"
        DA1260 = "ㄘㄡˋ"
        DA1261 = "ㄘㄢˋ"
        DA1262 = "ㄘㄥˋ"
        DA1263 = "ㄘㄨˋ"
        DA1264 = "ㄘㄨㄛˋ"
        DA1265 = "ㄘㄨㄟˋ"
        DA1266 = "ㄘㄨㄢˋ"
        DA1267 = "ㄘㄨㄣˋ"
        DA1268 = "ㄘㄨㄥˋ"
        DA1269 = "ㄙ"
        DA1270 = "ㄙㄚ"
        DA1271 = "ㄙㄞ"
        DA1272 = "ㄙㄠ"
        DA1273 = "ㄙㄡ"
        DA1274 = "ㄙㄢ"
        DA1275 = "ㄙㄣ"
        DA1276 = "ㄙㄤ"
        DA1277 = "ㄙㄥ"
        DA1278 = "ㄙㄨ"
        DA1279 = "ㄙㄨㄛ"
        DA1280 = "ㄙㄨㄟ"
        DA1281 = "ㄙㄨㄢ"
        DA1282 = "ㄙㄨㄣ"
        DA1283 = "ㄙㄨㄥ"
        DA1284 = "ㄙㄨˊ"
        DA1285 = "ㄙㄨㄟˊ"
        DA1286 = "ㄙˇ"
        DA1287 = "ㄙㄚˇ"
        DA1288 = "ㄙㄠˇ"
        DA1289 = "ㄙㄡˇ"
        DA1290 = "ㄙㄢˇ"
        DA1291 = "ㄙㄤˇ"
        DA1292 = "ㄙㄨㄛˇ"
        DA1293 = "ㄙㄨㄟˇ"
        DA1294 = "ㄙㄨㄢˇ"
        DA1295 = "ㄙㄨㄣˇ"
        DA1296 = "ㄙㄨㄥˇ"
        DA1297 = "ㄙˋ"
        DA1298 = "ㄙㄚˋ"
        DA1299 = "ㄙㄜˋ"
        DA1300 = "ㄙㄞˋ"
        DA1301 = "ㄙㄠˋ"
        DA1302 = "ㄙㄡˋ"
        DA1303 = "ㄙㄢˋ"
        DA1304 = "ㄙㄤˋ"
        DA1305 = "ㄙㄨˋ"
        DA1306 = "ㄙㄨㄛˋ"
        DA1307 = "ㄙㄨㄟˋ"
        DA1308 = "ㄙㄨㄢˋ"
        DA1309 = "ㄙㄨㄣˋ"
        DA1310 = "ㄙㄨㄥˋ"
        DAA1 = "ㄋㄧㄡˊ"
        DAA2 = "ㄜˇ"
        DAA3 = "ㄋㄧㄡ"
    End Sub

    ''' <summary>
    ''' Returns the first symbol of the code of every candidate table that holds Ch, in table order,
    ''' DATAXA1 to DATAXA3 first, then DATAX1 to DATAX1310. A character found nowhere gives "".
    ''' </summary>
    Public Function Call_First_Codes(ByVal Ch As String) As String
        Call_First_Codes = ""
        If Array.IndexOf(CType(DATAXA1, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DAA1, 1, 1)
        If Array.IndexOf(CType(DATAXA2, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DAA2, 1, 1)
        If Array.IndexOf(CType(DATAXA3, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DAA3, 1, 1)
        If Array.IndexOf(CType(DATAX1, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1, 1, 1)
        If Array.IndexOf(CType(DATAX2, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA2, 1, 1)
        If Array.IndexOf(CType(DATAX3, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA3, 1, 1)
        If Array.IndexOf(CType(DATAX4, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA4, 1, 1)
        If Array.IndexOf(CType(DATAX5, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA5, 1, 1)
        If Array.IndexOf(CType(DATAX6, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA6, 1, 1)
        If Array.IndexOf(CType(DATAX7, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA7, 1, 1)
        If Array.IndexOf(CType(DATAX8, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA8, 1, 1)
        If Array.IndexOf(CType(DATAX9, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA9, 1, 1)
        If Array.IndexOf(CType(DATAX10, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA10, 1, 1)
        If Array.IndexOf(CType(DATAX11, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA11, 1, 1)
        If Array.IndexOf(CType(DATAX12, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA12, 1, 1)
        If Array.IndexOf(CType(DATAX13, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA13, 1, 1)
        If Array.IndexOf(CType(DATAX14, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA14, 1, 1)
        If Array.IndexOf(CType(DATAX15, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA15, 1, 1)
        If Array.IndexOf(CType(DATAX16, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA16, 1, 1)
        If Array.IndexOf(CType(DATAX17, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA17, 1, 1)
        If Array.IndexOf(CType(DATAX18, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA18, 1, 1)
        If Array.IndexOf(CType(DATAX19, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA19, 1, 1)
        If Array.IndexOf(CType(DATAX20, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA20, 1, 1)
        If Array.IndexOf(CType(DATAX21, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA21, 1, 1)
        If Array.IndexOf(CType(DATAX22, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA22, 1, 1)
        If Array.IndexOf(CType(DATAX23, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA23, 1, 1)
        If Array.IndexOf(CType(DATAX24, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA24, 1, 1)
        If Array.IndexOf(CType(DATAX25, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA25, 1, 1)
        If Array.IndexOf(CType(DATAX26, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA26, 1, 1)
        If Array.IndexOf(CType(DATAX27, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA27, 1, 1)
        If Array.IndexOf(CType(DATAX28, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA28, 1, 1)
        If Array.IndexOf(CType(DATAX29, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA29, 1, 1)
        If Array.IndexOf(CType(DATAX30, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA30, 1, 1)
        If Array.IndexOf(CType(DATAX31, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA31, 1, 1)
        If Array.IndexOf(CType(DATAX32, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA32, 1, 1)
        If Array.IndexOf(CType(DATAX33, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA33, 1, 1)
        If Array.IndexOf(CType(DATAX34, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA34, 1, 1)
        If Array.IndexOf(CType(DATAX35, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA35, 1, 1)
        If Array.IndexOf(CType(DATAX36, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA36, 1, 1)
        If Array.IndexOf(CType(DATAX37, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA37, 1, 1)
        If Array.IndexOf(CType(DATAX38, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA38, 1, 1)
        If Array.IndexOf(CType(DATAX39, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA39, 1, 1)
        If Array.IndexOf(CType(DATAX40, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA40, 1, 1)
        If Array.IndexOf(CType(DATAX41, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA41, 1, 1)
        If Array.IndexOf(CType(DATAX42, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA42, 1, 1)
        If Array.IndexOf(CType(DATAX43, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA43, 1, 1)
        If Array.IndexOf(CType(DATAX44, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA44, 1, 1)
        If Array.IndexOf(CType(DATAX45, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA45, 1, 1)
        If Array.IndexOf(CType(DATAX46, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA46, 1, 1)
        If Array.IndexOf(CType(DATAX47, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA47, 1, 1)
        If Array.IndexOf(CType(DATAX48, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA48, 1, 1)
        If Array.IndexOf(CType(DATAX49, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA49, 1, 1)
        If Array.IndexOf(CType(DATAX50, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA50, 1, 1)
        If Array.IndexOf(CType(DATAX51, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA51, 1, 1)
        If Array.IndexOf(CType(DATAX52, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA52, 1, 1)
        If Array.IndexOf(CType(DATAX53, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA53, 1, 1)
        If Array.IndexOf(CType(DATAX54, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA54, 1, 1)
        If Array.IndexOf(CType(DATAX55, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA55, 1, 1)
        If Array.IndexOf(CType(DATAX56, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA56, 1, 1)
        If Array.IndexOf(CType(DATAX57, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA57, 1, 1)
        If Array.IndexOf(CType(DATAX58, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA58, 1, 1)
        If Array.IndexOf(CType(DATAX59, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA59, 1, 1)
        If Array.IndexOf(CType(DATAX60, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA60, 1, 1)
        If Array.IndexOf(CType(DATAX61, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA61, 1, 1)
        If Array.IndexOf(CType(DATAX62, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA62, 1, 1)
        If Array.IndexOf(CType(DATAX63, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA63, 1, 1)
        If Array.IndexOf(CType(DATAX64, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA64, 1, 1)
        If Array.IndexOf(CType(DATAX65, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA65, 1, 1)
        If Array.IndexOf(CType(DATAX66, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA66, 1, 1)
        If Array.IndexOf(CType(DATAX67, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA67, 1, 1)
        If Array.IndexOf(CType(DATAX68, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA68, 1, 1)
        If Array.IndexOf(CType(DATAX69, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA69, 1, 1)
        If Array.IndexOf(CType(DATAX70, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA70, 1, 1)
        If Array.IndexOf(CType(DATAX71, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA71, 1, 1)
        If Array.IndexOf(CType(DATAX72, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA72, 1, 1)
        If Array.IndexOf(CType(DATAX73, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA73, 1, 1)
        If Array.IndexOf(CType(DATAX74, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA74, 1, 1)
        If Array.IndexOf(CType(DATAX75, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA75, 1, 1)
        If Array.IndexOf(CType(DATAX76, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA76, 1, 1)
        If Array.IndexOf(CType(DATAX77, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA77, 1, 1)
        If Array.IndexOf(CType(DATAX78, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA78, 1, 1)
        If Array.IndexOf(CType(DATAX79, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA79, 1, 1)
        If Array.IndexOf(CType(DATAX80, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA80, 1, 1)
        If Array.IndexOf(CType(DATAX81, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA81, 1, 1)
        If Array.IndexOf(CType(DATAX82, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA82, 1, 1)
        If Array.IndexOf(CType(DATAX83, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA83, 1, 1)
        If Array.IndexOf(CType(DATAX84, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA84, 1, 1)
        If Array.IndexOf(CType(DATAX85, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA85, 1, 1)
        If Array.IndexOf(CType(DATAX86, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA86, 1, 1)
        If Array.IndexOf(CType(DATAX87, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA87, 1, 1)
        If Array.IndexOf(CType(DATAX88, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA88, 1, 1)
        If Array.IndexOf(CType(DATAX89, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA89, 1, 1)
        If Array.IndexOf(CType(DATAX90, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA90, 1, 1)
        If Array.IndexOf(CType(DATAX91, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA91, 1, 1)
        If Array.IndexOf(CType(DATAX92, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA92, 1, 1)
        If Array.IndexOf(CType(DATAX93, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA93, 1, 1)
        If Array.IndexOf(CType(DATAX94, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA94, 1, 1)
        If Array.IndexOf(CType(DATAX95, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA95, 1, 1)
        If Array.IndexOf(CType(DATAX96, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA96, 1, 1)
        If Array.IndexOf(CType(DATAX97, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA97, 1, 1)
        If Array.IndexOf(CType(DATAX98, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA98, 1, 1)
        If Array.IndexOf(CType(DATAX99, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA99, 1, 1)
        If Array.IndexOf(CType(DATAX100, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA100, 1, 1)
        If Array.IndexOf(CType(DATAX101, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA101, 1, 1)
        If Array.IndexOf(CType(DATAX102, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA102, 1, 1)
        If Array.IndexOf(CType(DATAX103, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA103, 1, 1)
        If Array.IndexOf(CType(DATAX104, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA104, 1, 1)
        If Array.IndexOf(CType(DATAX105, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA105, 1, 1)
        If Array.IndexOf(CType(DATAX106, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA106, 1, 1)
        If Array.IndexOf(CType(DATAX107, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA107, 1, 1)
        If Array.IndexOf(CType(DATAX108, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA108, 1, 1)
        If Array.IndexOf(CType(DATAX109, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA109, 1, 1)
        If Array.IndexOf(CType(DATAX110, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA110, 1, 1)
        If Array.IndexOf(CType(DATAX111, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA111, 1, 1)
        If Array.IndexOf(CType(DATAX112, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA112, 1, 1)
        If Array.IndexOf(CType(DATAX113, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA113, 1, 1)
        If Array.IndexOf(CType(DATAX114, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA114, 1, 1)
        If Array.IndexOf(CType(DATAX115, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA115, 1, 1)
        If Array.IndexOf(CType(DATAX116, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA116, 1, 1)
        If Array.IndexOf(CType(DATAX117, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA117, 1, 1)
        If Array.IndexOf(CType(DATAX118, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA118, 1, 1)
        If Array.IndexOf(CType(DATAX119, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA119, 1, 1)
        If Array.IndexOf(CType(DATAX120, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA120, 1, 1)
        If Array.IndexOf(CType(DATAX121, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA121, 1, 1)
        If Array.IndexOf(CType(DATAX122, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA122, 1, 1)
        If Array.IndexOf(CType(DATAX123, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA123, 1, 1)
        If Array.IndexOf(CType(DATAX124, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA124, 1, 1)
        If Array.IndexOf(CType(DATAX125, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA125, 1, 1)
        If Array.IndexOf(CType(DATAX126, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA126, 1, 1)
        If Array.IndexOf(CType(DATAX127, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA127, 1, 1)
        If Array.IndexOf(CType(DATAX128, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA128, 1, 1)
        If Array.IndexOf(CType(DATAX129, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA129, 1, 1)
        If Array.IndexOf(CType(DATAX130, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA130, 1, 1)
        If Array.IndexOf(CType(DATAX131, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA131, 1, 1)
        If Array.IndexOf(CType(DATAX132, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA132, 1, 1)
        If Array.IndexOf(CType(DATAX133, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA133, 1, 1)
        If Array.IndexOf(CType(DATAX134, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA134, 1, 1)
        If Array.IndexOf(CType(DATAX135, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA135, 1, 1)
        If Array.IndexOf(CType(DATAX136, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA136, 1, 1)
        If Array.IndexOf(CType(DATAX137, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA137, 1, 1)
        If Array.IndexOf(CType(DATAX138, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA138, 1, 1)
        If Array.IndexOf(CType(DATAX139, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA139, 1, 1)
        If Array.IndexOf(CType(DATAX140, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA140, 1, 1)
        If Array.IndexOf(CType(DATAX141, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA141, 1, 1)
        If Array.IndexOf(CType(DATAX142, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA142, 1, 1)
        If Array.IndexOf(CType(DATAX143, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA143, 1, 1)
        If Array.IndexOf(CType(DATAX144, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA144, 1, 1)
        If Array.IndexOf(CType(DATAX145, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA145, 1, 1)
        If Array.IndexOf(CType(DATAX146, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA146, 1, 1)
        If Array.IndexOf(CType(DATAX147, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA147, 1, 1)
        If Array.IndexOf(CType(DATAX148, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA148, 1, 1)
        If Array.IndexOf(CType(DATAX149, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA149, 1, 1)
        If Array.IndexOf(CType(DATAX150, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA150, 1, 1)
        If Array.IndexOf(CType(DATAX151, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA151, 1, 1)
        If Array.IndexOf(CType(DATAX152, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA152, 1, 1)
        If Array.IndexOf(CType(DATAX153, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA153, 1, 1)
        If Array.IndexOf(CType(DATAX154, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA154, 1, 1)
        If Array.IndexOf(CType(DATAX155, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA155, 1, 1)
        If Array.IndexOf(CType(DATAX156, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA156, 1, 1)
        If Array.IndexOf(CType(DATAX157, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA157, 1, 1)
        If Array.IndexOf(CType(DATAX158, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA158, 1, 1)
        If Array.IndexOf(CType(DATAX159, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA159, 1, 1)
        If Array.IndexOf(CType(DATAX160, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA160, 1, 1)
        If Array.IndexOf(CType(DATAX161, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA161, 1, 1)
        If Array.IndexOf(CType(DATAX162, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA162, 1, 1)
        If Array.IndexOf(CType(DATAX163, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA163, 1, 1)
        If Array.IndexOf(CType(DATAX164, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA164, 1, 1)
        If Array.IndexOf(CType(DATAX165, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA165, 1, 1)
        If Array.IndexOf(CType(DATAX166, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA166, 1, 1)
        If Array.IndexOf(CType(DATAX167, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA167, 1, 1)
        If Array.IndexOf(CType(DATAX168, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA168, 1, 1)
        If Array.IndexOf(CType(DATAX169, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA169, 1, 1)
        If Array.IndexOf(CType(DATAX170, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA170, 1, 1)
        If Array.IndexOf(CType(DATAX171, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA171, 1, 1)
        If Array.IndexOf(CType(DATAX172, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA172, 1, 1)
        If Array.IndexOf(CType(DATAX173, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA173, 1, 1)
        If Array.IndexOf(CType(DATAX174, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA174, 1, 1)
        If Array.IndexOf(CType(DATAX175, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA175, 1, 1)
        If Array.IndexOf(CType(DATAX176, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA176, 1, 1)
        If Array.IndexOf(CType(DATAX177, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA177, 1, 1)
        If Array.IndexOf(CType(DATAX178, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA178, 1, 1)
        If Array.IndexOf(CType(DATAX179, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA179, 1, 1)
        If Array.IndexOf(CType(DATAX180, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA180, 1, 1)
        If Array.IndexOf(CType(DATAX181, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA181, 1, 1)
        If Array.IndexOf(CType(DATAX182, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA182, 1, 1)
        If Array.IndexOf(CType(DATAX183, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA183, 1, 1)
        If Array.IndexOf(CType(DATAX184, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA184, 1, 1)
        If Array.IndexOf(CType(DATAX185, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA185, 1, 1)
        If Array.IndexOf(CType(DATAX186, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA186, 1, 1)
        If Array.IndexOf(CType(DATAX187, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA187, 1, 1)
        If Array.IndexOf(CType(DATAX188, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA188, 1, 1)
        If Array.IndexOf(CType(DATAX189, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA189, 1, 1)
        If Array.IndexOf(CType(DATAX190, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA190, 1, 1)
        If Array.IndexOf(CType(DATAX191, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA191, 1, 1)
        If Array.IndexOf(CType(DATAX192, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA192, 1, 1)
        If Array.IndexOf(CType(DATAX193, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA193, 1, 1)
        If Array.IndexOf(CType(DATAX194, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA194, 1, 1)
        If Array.IndexOf(CType(DATAX195, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA195, 1, 1)
        If Array.IndexOf(CType(DATAX196, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA196, 1, 1)
        If Array.IndexOf(CType(DATAX197, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA197, 1, 1)
        If Array.IndexOf(CType(DATAX198, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA198, 1, 1)
        If Array.IndexOf(CType(DATAX199, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA199, 1, 1)
        If Array.IndexOf(CType(DATAX200, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA200, 1, 1)
        If Array.IndexOf(CType(DATAX201, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA201, 1, 1)
        If Array.IndexOf(CType(DATAX202, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA202, 1, 1)
        If Array.IndexOf(CType(DATAX203, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA203, 1, 1)
        If Array.IndexOf(CType(DATAX204, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA204, 1, 1)
        If Array.IndexOf(CType(DATAX205, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA205, 1, 1)
        If Array.IndexOf(CType(DATAX206, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA206, 1, 1)
        If Array.IndexOf(CType(DATAX207, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA207, 1, 1)
        If Array.IndexOf(CType(DATAX208, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA208, 1, 1)
        If Array.IndexOf(CType(DATAX209, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA209, 1, 1)
        If Array.IndexOf(CType(DATAX210, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA210, 1, 1)
        If Array.IndexOf(CType(DATAX211, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA211, 1, 1)
        If Array.IndexOf(CType(DATAX212, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA212, 1, 1)
        If Array.IndexOf(CType(DATAX213, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA213, 1, 1)
        If Array.IndexOf(CType(DATAX214, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA214, 1, 1)
        If Array.IndexOf(CType(DATAX215, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA215, 1, 1)
        If Array.IndexOf(CType(DATAX216, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA216, 1, 1)
        If Array.IndexOf(CType(DATAX217, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA217, 1, 1)
        If Array.IndexOf(CType(DATAX218, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA218, 1, 1)
        If Array.IndexOf(CType(DATAX219, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA219, 1, 1)
        If Array.IndexOf(CType(DATAX220, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA220, 1, 1)
        If Array.IndexOf(CType(DATAX221, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA221, 1, 1)
        If Array.IndexOf(CType(DATAX222, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA222, 1, 1)
        If Array.IndexOf(CType(DATAX223, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA223, 1, 1)
        If Array.IndexOf(CType(DATAX224, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA224, 1, 1)
        If Array.IndexOf(CType(DATAX225, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA225, 1, 1)
        If Array.IndexOf(CType(DATAX226, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA226, 1, 1)
        If Array.IndexOf(CType(DATAX227, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA227, 1, 1)
        If Array.IndexOf(CType(DATAX228, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA228, 1, 1)
        If Array.IndexOf(CType(DATAX229, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA229, 1, 1)
        If Array.IndexOf(CType(DATAX230, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA230, 1, 1)
        If Array.IndexOf(CType(DATAX231, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA231, 1, 1)
        If Array.IndexOf(CType(DATAX232, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA232, 1, 1)
        If Array.IndexOf(CType(DATAX233, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA233, 1, 1)
        If Array.IndexOf(CType(DATAX234, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA234, 1, 1)
        If Array.IndexOf(CType(DATAX235, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA235, 1, 1)
        If Array.IndexOf(CType(DATAX236, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA236, 1, 1)
        If Array.IndexOf(CType(DATAX237, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA237, 1, 1)
        If Array.IndexOf(CType(DATAX238, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA238, 1, 1)
        If Array.IndexOf(CType(DATAX239, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA239, 1, 1)
        If Array.IndexOf(CType(DATAX240, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA240, 1, 1)
        If Array.IndexOf(CType(DATAX241, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA241, 1, 1)
        If Array.IndexOf(CType(DATAX242, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA242, 1, 1)
        If Array.IndexOf(CType(DATAX243, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA243, 1, 1)
        If Array.IndexOf(CType(DATAX244, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA244, 1, 1)
        If Array.IndexOf(CType(DATAX245, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA245, 1, 1)
        If Array.IndexOf(CType(DATAX246, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA246, 1, 1)
        If Array.IndexOf(CType(DATAX247, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA247, 1, 1)
        If Array.IndexOf(CType(DATAX248, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA248, 1, 1)
        If Array.IndexOf(CType(DATAX249, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA249, 1, 1)
        If Array.IndexOf(CType(DATAX250, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA250, 1, 1)
        If Array.IndexOf(CType(DATAX251, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA251, 1, 1)
        If Array.IndexOf(CType(DATAX252, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA252, 1, 1)
        If Array.IndexOf(CType(DATAX253, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA253, 1, 1)
        If Array.IndexOf(CType(DATAX254, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA254, 1, 1)
        If Array.IndexOf(CType(DATAX255, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA255, 1, 1)
        If Array.IndexOf(CType(DATAX256, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA256, 1, 1)
        If Array.IndexOf(CType(DATAX257, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA257, 1, 1)
        If Array.IndexOf(CType(DATAX258, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA258, 1, 1)
        If Array.IndexOf(CType(DATAX259, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA259, 1, 1)
        If Array.IndexOf(CType(DATAX260, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA260, 1, 1)
        If Array.IndexOf(CType(DATAX261, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA261, 1, 1)
        If Array.IndexOf(CType(DATAX262, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA262, 1, 1)
        If Array.IndexOf(CType(DATAX263, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA263, 1, 1)
        If Array.IndexOf(CType(DATAX264, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA264, 1, 1)
        If Array.IndexOf(CType(DATAX265, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA265, 1, 1)
        If Array.IndexOf(CType(DATAX266, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA266, 1, 1)
        If Array.IndexOf(CType(DATAX267, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA267, 1, 1)
        If Array.IndexOf(CType(DATAX268, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA268, 1, 1)
        If Array.IndexOf(CType(DATAX269, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA269, 1, 1)
        If Array.IndexOf(CType(DATAX270, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA270, 1, 1)
        If Array.IndexOf(CType(DATAX271, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA271, 1, 1)
        If Array.IndexOf(CType(DATAX272, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA272, 1, 1)
        If Array.IndexOf(CType(DATAX273, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA273, 1, 1)
        If Array.IndexOf(CType(DATAX274, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA274, 1, 1)
        If Array.IndexOf(CType(DATAX275, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA275, 1, 1)
        If Array.IndexOf(CType(DATAX276, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA276, 1, 1)
        If Array.IndexOf(CType(DATAX277, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA277, 1, 1)
        If Array.IndexOf(CType(DATAX278, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA278, 1, 1)
        If Array.IndexOf(CType(DATAX279, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA279, 1, 1)
        If Array.IndexOf(CType(DATAX280, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA280, 1, 1)
        If Array.IndexOf(CType(DATAX281, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA281, 1, 1)
        If Array.IndexOf(CType(DATAX282, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA282, 1, 1)
        If Array.IndexOf(CType(DATAX283, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA283, 1, 1)
        If Array.IndexOf(CType(DATAX284, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA284, 1, 1)
        If Array.IndexOf(CType(DATAX285, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA285, 1, 1)
        If Array.IndexOf(CType(DATAX286, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA286, 1, 1)
        If Array.IndexOf(CType(DATAX287, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA287, 1, 1)
        If Array.IndexOf(CType(DATAX288, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA288, 1, 1)
        If Array.IndexOf(CType(DATAX289, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA289, 1, 1)
        If Array.IndexOf(CType(DATAX290, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA290, 1, 1)
        If Array.IndexOf(CType(DATAX291, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA291, 1, 1)
        If Array.IndexOf(CType(DATAX292, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA292, 1, 1)
        If Array.IndexOf(CType(DATAX293, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA293, 1, 1)
        If Array.IndexOf(CType(DATAX294, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA294, 1, 1)
        If Array.IndexOf(CType(DATAX295, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA295, 1, 1)
        If Array.IndexOf(CType(DATAX296, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA296, 1, 1)
        If Array.IndexOf(CType(DATAX297, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA297, 1, 1)
        If Array.IndexOf(CType(DATAX298, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA298, 1, 1)
        If Array.IndexOf(CType(DATAX299, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA299, 1, 1)
        If Array.IndexOf(CType(DATAX300, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA300, 1, 1)
        If Array.IndexOf(CType(DATAX301, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA301, 1, 1)
        If Array.IndexOf(CType(DATAX302, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA302, 1, 1)
        If Array.IndexOf(CType(DATAX303, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA303, 1, 1)
        If Array.IndexOf(CType(DATAX304, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA304, 1, 1)
        If Array.IndexOf(CType(DATAX305, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA305, 1, 1)
        If Array.IndexOf(CType(DATAX306, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA306, 1, 1)
        If Array.IndexOf(CType(DATAX307, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA307, 1, 1)
        If Array.IndexOf(CType(DATAX308, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA308, 1, 1)
        If Array.IndexOf(CType(DATAX309, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA309, 1, 1)
        If Array.IndexOf(CType(DATAX310, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA310, 1, 1)
        If Array.IndexOf(CType(DATAX311, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA311, 1, 1)
        If Array.IndexOf(CType(DATAX312, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA312, 1, 1)
        If Array.IndexOf(CType(DATAX313, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA313, 1, 1)
        If Array.IndexOf(CType(DATAX314, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA314, 1, 1)
        If Array.IndexOf(CType(DATAX315, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA315, 1, 1)
        If Array.IndexOf(CType(DATAX316, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA316, 1, 1)
        If Array.IndexOf(CType(DATAX317, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA317, 1, 1)
        If Array.IndexOf(CType(DATAX318, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA318, 1, 1)
        If Array.IndexOf(CType(DATAX319, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA319, 1, 1)
        If Array.IndexOf(CType(DATAX320, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA320, 1, 1)
        If Array.IndexOf(CType(DATAX321, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA321, 1, 1)
        If Array.IndexOf(CType(DATAX322, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA322, 1, 1)
        If Array.IndexOf(CType(DATAX323, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA323, 1, 1)
        If Array.IndexOf(CType(DATAX324, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA324, 1, 1)
        If Array.IndexOf(CType(DATAX325, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA325, 1, 1)
        If Array.IndexOf(CType(DATAX326, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA326, 1, 1)
        If Array.IndexOf(CType(DATAX327, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA327, 1, 1)
        If Array.IndexOf(CType(DATAX328, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA328, 1, 1)
        If Array.IndexOf(CType(DATAX329, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA329, 1, 1)
        If Array.IndexOf(CType(DATAX330, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA330, 1, 1)
        If Array.IndexOf(CType(DATAX331, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA331, 1, 1)
        If Array.IndexOf(CType(DATAX332, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA332, 1, 1)
        If Array.IndexOf(CType(DATAX333, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA333, 1, 1)
        If Array.IndexOf(CType(DATAX334, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA334, 1, 1)
        If Array.IndexOf(CType(DATAX335, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA335, 1, 1)
        If Array.IndexOf(CType(DATAX336, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA336, 1, 1)
        If Array.IndexOf(CType(DATAX337, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA337, 1, 1)
        If Array.IndexOf(CType(DATAX338, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA338, 1, 1)
        If Array.IndexOf(CType(DATAX339, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA339, 1, 1)
        If Array.IndexOf(CType(DATAX340, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA340, 1, 1)
        If Array.IndexOf(CType(DATAX341, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA341, 1, 1)
        If Array.IndexOf(CType(DATAX342, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA342, 1, 1)
        If Array.IndexOf(CType(DATAX343, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA343, 1, 1)
        If Array.IndexOf(CType(DATAX344, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA344, 1, 1)
        If Array.IndexOf(CType(DATAX345, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA345, 1, 1)
        If Array.IndexOf(CType(DATAX346, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA346, 1, 1)
        If Array.IndexOf(CType(DATAX347, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA347, 1, 1)
        If Array.IndexOf(CType(DATAX348, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA348, 1, 1)
        If Array.IndexOf(CType(DATAX349, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA349, 1, 1)
        If Array.IndexOf(CType(DATAX350, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA350, 1, 1)
        If Array.IndexOf(CType(DATAX351, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA351, 1, 1)
        If Array.IndexOf(CType(DATAX352, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA352, 1, 1)
        If Array.IndexOf(CType(DATAX353, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA353, 1, 1)
        If Array.IndexOf(CType(DATAX354, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA354, 1, 1)
        If Array.IndexOf(CType(DATAX355, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA355, 1, 1)
        If Array.IndexOf(CType(DATAX356, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA356, 1, 1)
        If Array.IndexOf(CType(DATAX357, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA357, 1, 1)
        If Array.IndexOf(CType(DATAX358, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA358, 1, 1)
        If Array.IndexOf(CType(DATAX359, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA359, 1, 1)
        If Array.IndexOf(CType(DATAX360, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA360, 1, 1)
        If Array.IndexOf(CType(DATAX361, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA361, 1, 1)
        If Array.IndexOf(CType(DATAX362, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA362, 1, 1)
        If Array.IndexOf(CType(DATAX363, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA363, 1, 1)
        If Array.IndexOf(CType(DATAX364, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA364, 1, 1)
        If Array.IndexOf(CType(DATAX365, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA365, 1, 1)
        If Array.IndexOf(CType(DATAX366, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA366, 1, 1)
        If Array.IndexOf(CType(DATAX367, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA367, 1, 1)
        If Array.IndexOf(CType(DATAX368, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA368, 1, 1)
        If Array.IndexOf(CType(DATAX369, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA369, 1, 1)
        If Array.IndexOf(CType(DATAX370, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA370, 1, 1)
        If Array.IndexOf(CType(DATAX371, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA371, 1, 1)
        If Array.IndexOf(CType(DATAX372, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA372, 1, 1)
        If Array.IndexOf(CType(DATAX373, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA373, 1, 1)
        If Array.IndexOf(CType(DATAX374, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA374, 1, 1)
        If Array.IndexOf(CType(DATAX375, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA375, 1, 1)
        If Array.IndexOf(CType(DATAX376, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA376, 1, 1)
        If Array.IndexOf(CType(DATAX377, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA377, 1, 1)
        If Array.IndexOf(CType(DATAX378, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA378, 1, 1)
        If Array.IndexOf(CType(DATAX379, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA379, 1, 1)
        If Array.IndexOf(CType(DATAX380, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA380, 1, 1)
        If Array.IndexOf(CType(DATAX381, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA381, 1, 1)
        If Array.IndexOf(CType(DATAX382, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA382, 1, 1)
        If Array.IndexOf(CType(DATAX383, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA383, 1, 1)
        If Array.IndexOf(CType(DATAX384, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA384, 1, 1)
        If Array.IndexOf(CType(DATAX385, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA385, 1, 1)
        If Array.IndexOf(CType(DATAX386, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA386, 1, 1)
        If Array.IndexOf(CType(DATAX387, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA387, 1, 1)
        If Array.IndexOf(CType(DATAX388, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA388, 1, 1)
        If Array.IndexOf(CType(DATAX389, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA389, 1, 1)
        If Array.IndexOf(CType(DATAX390, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA390, 1, 1)
        If Array.IndexOf(CType(DATAX391, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA391, 1, 1)
        If Array.IndexOf(CType(DATAX392, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA392, 1, 1)
        If Array.IndexOf(CType(DATAX393, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA393, 1, 1)
        If Array.IndexOf(CType(DATAX394, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA394, 1, 1)
        If Array.IndexOf(CType(DATAX395, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA395, 1, 1)
        If Array.IndexOf(CType(DATAX396, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA396, 1, 1)
        If Array.IndexOf(CType(DATAX397, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA397, 1, 1)
        If Array.IndexOf(CType(DATAX398, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA398, 1, 1)
        If Array.IndexOf(CType(DATAX399, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA399, 1, 1)
        If Array.IndexOf(CType(DATAX400, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA400, 1, 1)
        If Array.IndexOf(CType(DATAX401, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA401, 1, 1)
        If Array.IndexOf(CType(DATAX402, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA402, 1, 1)
        If Array.IndexOf(CType(DATAX403, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA403, 1, 1)
        If Array.IndexOf(CType(DATAX404, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA404, 1, 1)
        If Array.IndexOf(CType(DATAX405, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA405, 1, 1)
        If Array.IndexOf(CType(DATAX406, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA406, 1, 1)
        If Array.IndexOf(CType(DATAX407, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA407, 1, 1)
        If Array.IndexOf(CType(DATAX408, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA408, 1, 1)
        If Array.IndexOf(CType(DATAX409, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA409, 1, 1)
        If Array.IndexOf(CType(DATAX410, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA410, 1, 1)
        If Array.IndexOf(CType(DATAX411, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA411, 1, 1)
        If Array.IndexOf(CType(DATAX412, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA412, 1, 1)
        If Array.IndexOf(CType(DATAX413, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA413, 1, 1)
        If Array.IndexOf(CType(DATAX414, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA414, 1, 1)
        If Array.IndexOf(CType(DATAX415, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA415, 1, 1)
        If Array.IndexOf(CType(DATAX416, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA416, 1, 1)
        If Array.IndexOf(CType(DATAX417, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA417, 1, 1)
        If Array.IndexOf(CType(DATAX418, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA418, 1, 1)
        If Array.IndexOf(CType(DATAX419, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA419, 1, 1)
        If Array.IndexOf(CType(DATAX420, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA420, 1, 1)
        If Array.IndexOf(CType(DATAX421, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA421, 1, 1)
        If Array.IndexOf(CType(DATAX422, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA422, 1, 1)
        If Array.IndexOf(CType(DATAX423, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA423, 1, 1)
        If Array.IndexOf(CType(DATAX424, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA424, 1, 1)
        If Array.IndexOf(CType(DATAX425, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA425, 1, 1)
        If Array.IndexOf(CType(DATAX426, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA426, 1, 1)
        If Array.IndexOf(CType(DATAX427, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA427, 1, 1)
        If Array.IndexOf(CType(DATAX428, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA428, 1, 1)
        If Array.IndexOf(CType(DATAX429, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA429, 1, 1)
        If Array.IndexOf(CType(DATAX430, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA430, 1, 1)
        If Array.IndexOf(CType(DATAX431, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA431, 1, 1)
        If Array.IndexOf(CType(DATAX432, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA432, 1, 1)
        If Array.IndexOf(CType(DATAX433, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA433, 1, 1)
        If Array.IndexOf(CType(DATAX434, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA434, 1, 1)
        If Array.IndexOf(CType(DATAX435, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA435, 1, 1)
        If Array.IndexOf(CType(DATAX436, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA436, 1, 1)
        If Array.IndexOf(CType(DATAX437, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA437, 1, 1)
        If Array.IndexOf(CType(DATAX438, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA438, 1, 1)
        If Array.IndexOf(CType(DATAX439, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA439, 1, 1)
        If Array.IndexOf(CType(DATAX440, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA440, 1, 1)
        If Array.IndexOf(CType(DATAX441, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA441, 1, 1)
        If Array.IndexOf(CType(DATAX442, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA442, 1, 1)
        If Array.IndexOf(CType(DATAX443, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA443, 1, 1)
        If Array.IndexOf(CType(DATAX444, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA444, 1, 1)
        If Array.IndexOf(CType(DATAX445, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA445, 1, 1)
        If Array.IndexOf(CType(DATAX446, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA446, 1, 1)
        If Array.IndexOf(CType(DATAX447, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA447, 1, 1)
        If Array.IndexOf(CType(DATAX448, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA448, 1, 1)
        If Array.IndexOf(CType(DATAX449, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA449, 1, 1)
        If Array.IndexOf(CType(DATAX450, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA450, 1, 1)
        If Array.IndexOf(CType(DATAX451, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA451, 1, 1)
        If Array.IndexOf(CType(DATAX452, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA452, 1, 1)
        If Array.IndexOf(CType(DATAX453, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA453, 1, 1)
        If Array.IndexOf(CType(DATAX454, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA454, 1, 1)
        If Array.IndexOf(CType(DATAX455, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA455, 1, 1)
        If Array.IndexOf(CType(DATAX456, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA456, 1, 1)
        If Array.IndexOf(CType(DATAX457, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA457, 1, 1)
        If Array.IndexOf(CType(DATAX458, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA458, 1, 1)
        If Array.IndexOf(CType(DATAX459, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA459, 1, 1)
        If Array.IndexOf(CType(DATAX460, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA460, 1, 1)
        If Array.IndexOf(CType(DATAX461, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA461, 1, 1)
        If Array.IndexOf(CType(DATAX462, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA462, 1, 1)
        If Array.IndexOf(CType(DATAX463, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA463, 1, 1)
        If Array.IndexOf(CType(DATAX464, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA464, 1, 1)
        If Array.IndexOf(CType(DATAX465, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA465, 1, 1)
        If Array.IndexOf(CType(DATAX466, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA466, 1, 1)
        If Array.IndexOf(CType(DATAX467, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA467, 1, 1)
        If Array.IndexOf(CType(DATAX468, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA468, 1, 1)
        If Array.IndexOf(CType(DATAX469, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA469, 1, 1)
        If Array.IndexOf(CType(DATAX470, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA470, 1, 1)
        If Array.IndexOf(CType(DATAX471, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA471, 1, 1)
        If Array.IndexOf(CType(DATAX472, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA472, 1, 1)
        If Array.IndexOf(CType(DATAX473, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA473, 1, 1)
        If Array.IndexOf(CType(DATAX474, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA474, 1, 1)
        If Array.IndexOf(CType(DATAX475, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA475, 1, 1)
        If Array.IndexOf(CType(DATAX476, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA476, 1, 1)
        If Array.IndexOf(CType(DATAX477, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA477, 1, 1)
        If Array.IndexOf(CType(DATAX478, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA478, 1, 1)
        If Array.IndexOf(CType(DATAX479, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA479, 1, 1)
        If Array.IndexOf(CType(DATAX480, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA480, 1, 1)
        If Array.IndexOf(CType(DATAX481, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA481, 1, 1)
        If Array.IndexOf(CType(DATAX482, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA482, 1, 1)
        If Array.IndexOf(CType(DATAX483, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA483, 1, 1)
        If Array.IndexOf(CType(DATAX484, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA484, 1, 1)
        If Array.IndexOf(CType(DATAX485, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA485, 1, 1)
        If Array.IndexOf(CType(DATAX486, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA486, 1, 1)
        If Array.IndexOf(CType(DATAX487, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA487, 1, 1)
        If Array.IndexOf(CType(DATAX488, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA488, 1, 1)
        If Array.IndexOf(CType(DATAX489, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA489, 1, 1)
        If Array.IndexOf(CType(DATAX490, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA490, 1, 1)
        If Array.IndexOf(CType(DATAX491, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA491, 1, 1)
        If Array.IndexOf(CType(DATAX492, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA492, 1, 1)
        If Array.IndexOf(CType(DATAX493, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA493, 1, 1)
        If Array.IndexOf(CType(DATAX494, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA494, 1, 1)
        If Array.IndexOf(CType(DATAX495, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA495, 1, 1)
        If Array.IndexOf(CType(DATAX496, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA496, 1, 1)
        If Array.IndexOf(CType(DATAX497, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA497, 1, 1)
        If Array.IndexOf(CType(DATAX498, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA498, 1, 1)
        If Array.IndexOf(CType(DATAX499, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA499, 1, 1)
        If Array.IndexOf(CType(DATAX500, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA500, 1, 1)
        If Array.IndexOf(CType(DATAX501, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA501, 1, 1)
        If Array.IndexOf(CType(DATAX502, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA502, 1, 1)
        If Array.IndexOf(CType(DATAX503, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA503, 1, 1)
        If Array.IndexOf(CType(DATAX504, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA504, 1, 1)
        If Array.IndexOf(CType(DATAX505, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA505, 1, 1)
        If Array.IndexOf(CType(DATAX506, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA506, 1, 1)
        If Array.IndexOf(CType(DATAX507, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA507, 1, 1)
        If Array.IndexOf(CType(DATAX508, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA508, 1, 1)
        If Array.IndexOf(CType(DATAX509, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA509, 1, 1)
        If Array.IndexOf(CType(DATAX510, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA510, 1, 1)
        If Array.IndexOf(CType(DATAX511, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA511, 1, 1)
        If Array.IndexOf(CType(DATAX512, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA512, 1, 1)
        If Array.IndexOf(CType(DATAX513, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA513, 1, 1)
        If Array.IndexOf(CType(DATAX514, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA514, 1, 1)
        If Array.IndexOf(CType(DATAX515, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA515, 1, 1)
        If Array.IndexOf(CType(DATAX516, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA516, 1, 1)
        If Array.IndexOf(CType(DATAX517, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA517, 1, 1)
        If Array.IndexOf(CType(DATAX518, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA518, 1, 1)
        If Array.IndexOf(CType(DATAX519, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA519, 1, 1)
        If Array.IndexOf(CType(DATAX520, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA520, 1, 1)
        If Array.IndexOf(CType(DATAX521, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA521, 1, 1)
        If Array.IndexOf(CType(DATAX522, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA522, 1, 1)
        If Array.IndexOf(CType(DATAX523, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA523, 1, 1)
        If Array.IndexOf(CType(DATAX524, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA524, 1, 1)
        If Array.IndexOf(CType(DATAX525, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA525, 1, 1)
        If Array.IndexOf(CType(DATAX526, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA526, 1, 1)
        If Array.IndexOf(CType(DATAX527, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA527, 1, 1)
        If Array.IndexOf(CType(DATAX528, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA528, 1, 1)
        If Array.IndexOf(CType(DATAX529, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA529, 1, 1)
        If Array.IndexOf(CType(DATAX530, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA530, 1, 1)
        If Array.IndexOf(CType(DATAX531, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA531, 1, 1)
        If Array.IndexOf(CType(DATAX532, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA532, 1, 1)
        If Array.IndexOf(CType(DATAX533, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA533, 1, 1)
        If Array.IndexOf(CType(DATAX534, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA534, 1, 1)
        If Array.IndexOf(CType(DATAX535, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA535, 1, 1)
        If Array.IndexOf(CType(DATAX536, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA536, 1, 1)
        If Array.IndexOf(CType(DATAX537, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA537, 1, 1)
        If Array.IndexOf(CType(DATAX538, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA538, 1, 1)
        If Array.IndexOf(CType(DATAX539, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA539, 1, 1)
        If Array.IndexOf(CType(DATAX540, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA540, 1, 1)
        If Array.IndexOf(CType(DATAX541, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA541, 1, 1)
        If Array.IndexOf(CType(DATAX542, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA542, 1, 1)
        If Array.IndexOf(CType(DATAX543, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA543, 1, 1)
        If Array.IndexOf(CType(DATAX544, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA544, 1, 1)
        If Array.IndexOf(CType(DATAX545, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA545, 1, 1)
        If Array.IndexOf(CType(DATAX546, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA546, 1, 1)
        If Array.IndexOf(CType(DATAX547, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA547, 1, 1)
        If Array.IndexOf(CType(DATAX548, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA548, 1, 1)
        If Array.IndexOf(CType(DATAX549, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA549, 1, 1)
        If Array.IndexOf(CType(DATAX550, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA550, 1, 1)
        If Array.IndexOf(CType(DATAX551, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA551, 1, 1)
        If Array.IndexOf(CType(DATAX552, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA552, 1, 1)
        If Array.IndexOf(CType(DATAX553, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA553, 1, 1)
        If Array.IndexOf(CType(DATAX554, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA554, 1, 1)
        If Array.IndexOf(CType(DATAX555, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA555, 1, 1)
        If Array.IndexOf(CType(DATAX556, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA556, 1, 1)
        If Array.IndexOf(CType(DATAX557, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA557, 1, 1)
        If Array.IndexOf(CType(DATAX558, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA558, 1, 1)
        If Array.IndexOf(CType(DATAX559, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA559, 1, 1)
        If Array.IndexOf(CType(DATAX560, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA560, 1, 1)
        If Array.IndexOf(CType(DATAX561, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA561, 1, 1)
        If Array.IndexOf(CType(DATAX562, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA562, 1, 1)
        If Array.IndexOf(CType(DATAX563, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA563, 1, 1)
        If Array.IndexOf(CType(DATAX564, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA564, 1, 1)
        If Array.IndexOf(CType(DATAX565, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA565, 1, 1)
        If Array.IndexOf(CType(DATAX566, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA566, 1, 1)
        If Array.IndexOf(CType(DATAX567, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA567, 1, 1)
        If Array.IndexOf(CType(DATAX568, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA568, 1, 1)
        If Array.IndexOf(CType(DATAX569, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA569, 1, 1)
        If Array.IndexOf(CType(DATAX570, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA570, 1, 1)
        If Array.IndexOf(CType(DATAX571, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA571, 1, 1)
        If Array.IndexOf(CType(DATAX572, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA572, 1, 1)
        If Array.IndexOf(CType(DATAX573, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA573, 1, 1)
        If Array.IndexOf(CType(DATAX574, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA574, 1, 1)
        If Array.IndexOf(CType(DATAX575, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA575, 1, 1)
        If Array.IndexOf(CType(DATAX576, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA576, 1, 1)
        If Array.IndexOf(CType(DATAX577, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA577, 1, 1)
        If Array.IndexOf(CType(DATAX578, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA578, 1, 1)
        If Array.IndexOf(CType(DATAX579, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA579, 1, 1)
        If Array.IndexOf(CType(DATAX580, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA580, 1, 1)
        If Array.IndexOf(CType(DATAX581, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA581, 1, 1)
        If Array.IndexOf(CType(DATAX582, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA582, 1, 1)
        If Array.IndexOf(CType(DATAX583, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA583, 1, 1)
        If Array.IndexOf(CType(DATAX584, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA584, 1, 1)
        If Array.IndexOf(CType(DATAX585, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA585, 1, 1)
        If Array.IndexOf(CType(DATAX586, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA586, 1, 1)
        If Array.IndexOf(CType(DATAX587, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA587, 1, 1)
        If Array.IndexOf(CType(DATAX588, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA588, 1, 1)
        If Array.IndexOf(CType(DATAX589, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA589, 1, 1)
        If Array.IndexOf(CType(DATAX590, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA590, 1, 1)
        If Array.IndexOf(CType(DATAX591, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA591, 1, 1)
        If Array.IndexOf(CType(DATAX592, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA592, 1, 1)
        If Array.IndexOf(CType(DATAX593, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA593, 1, 1)
        If Array.IndexOf(CType(DATAX594, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA594, 1, 1)
        If Array.IndexOf(CType(DATAX595, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA595, 1, 1)
        If Array.IndexOf(CType(DATAX596, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA596, 1, 1)
        If Array.IndexOf(CType(DATAX597, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA597, 1, 1)
        If Array.IndexOf(CType(DATAX598, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA598, 1, 1)
        If Array.IndexOf(CType(DATAX599, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA599, 1, 1)
        If Array.IndexOf(CType(DATAX600, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA600, 1, 1)
        If Array.IndexOf(CType(DATAX601, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA601, 1, 1)
        If Array.IndexOf(CType(DATAX602, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA602, 1, 1)
        If Array.IndexOf(CType(DATAX603, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA603, 1, 1)
        If Array.IndexOf(CType(DATAX604, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA604, 1, 1)
        If Array.IndexOf(CType(DATAX605, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA605, 1, 1)
        If Array.IndexOf(CType(DATAX606, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA606, 1, 1)
        If Array.IndexOf(CType(DATAX607, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA607, 1, 1)
        If Array.IndexOf(CType(DATAX608, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA608, 1, 1)
        If Array.IndexOf(CType(DATAX609, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA609, 1, 1)
        If Array.IndexOf(CType(DATAX610, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA610, 1, 1)
        If Array.IndexOf(CType(DATAX611, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA611, 1, 1)
        If Array.IndexOf(CType(DATAX612, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA612, 1, 1)
        If Array.IndexOf(CType(DATAX613, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA613, 1, 1)
        If Array.IndexOf(CType(DATAX614, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA614, 1, 1)
        If Array.IndexOf(CType(DATAX615, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA615, 1, 1)
        If Array.IndexOf(CType(DATAX616, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA616, 1, 1)
        If Array.IndexOf(CType(DATAX617, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA617, 1, 1)
        If Array.IndexOf(CType(DATAX618, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA618, 1, 1)
        If Array.IndexOf(CType(DATAX619, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA619, 1, 1)
        If Array.IndexOf(CType(DATAX620, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA620, 1, 1)
        If Array.IndexOf(CType(DATAX621, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA621, 1, 1)
        If Array.IndexOf(CType(DATAX622, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA622, 1, 1)
        If Array.IndexOf(CType(DATAX623, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA623, 1, 1)
        If Array.IndexOf(CType(DATAX624, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA624, 1, 1)
        If Array.IndexOf(CType(DATAX625, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA625, 1, 1)
        If Array.IndexOf(CType(DATAX626, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA626, 1, 1)
        If Array.IndexOf(CType(DATAX627, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA627, 1, 1)
        If Array.IndexOf(CType(DATAX628, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA628, 1, 1)
        If Array.IndexOf(CType(DATAX629, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA629, 1, 1)
        If Array.IndexOf(CType(DATAX630, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA630, 1, 1)
        If Array.IndexOf(CType(DATAX631, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA631, 1, 1)
        If Array.IndexOf(CType(DATAX632, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA632, 1, 1)
        If Array.IndexOf(CType(DATAX633, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA633, 1, 1)
        If Array.IndexOf(CType(DATAX634, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA634, 1, 1)
        If Array.IndexOf(CType(DATAX635, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA635, 1, 1)
        If Array.IndexOf(CType(DATAX636, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA636, 1, 1)
        If Array.IndexOf(CType(DATAX637, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA637, 1, 1)
        If Array.IndexOf(CType(DATAX638, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA638, 1, 1)
        If Array.IndexOf(CType(DATAX639, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA639, 1, 1)
        If Array.IndexOf(CType(DATAX640, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA640, 1, 1)
        If Array.IndexOf(CType(DATAX641, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA641, 1, 1)
        If Array.IndexOf(CType(DATAX642, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA642, 1, 1)
        If Array.IndexOf(CType(DATAX643, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA643, 1, 1)
        If Array.IndexOf(CType(DATAX644, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA644, 1, 1)
        If Array.IndexOf(CType(DATAX645, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA645, 1, 1)
        If Array.IndexOf(CType(DATAX646, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA646, 1, 1)
        If Array.IndexOf(CType(DATAX647, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA647, 1, 1)
        If Array.IndexOf(CType(DATAX648, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA648, 1, 1)
        If Array.IndexOf(CType(DATAX649, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA649, 1, 1)
        If Array.IndexOf(CType(DATAX650, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA650, 1, 1)
        If Array.IndexOf(CType(DATAX651, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA651, 1, 1)
        If Array.IndexOf(CType(DATAX652, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA652, 1, 1)
        If Array.IndexOf(CType(DATAX653, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA653, 1, 1)
        If Array.IndexOf(CType(DATAX654, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA654, 1, 1)
        If Array.IndexOf(CType(DATAX655, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA655, 1, 1)
        If Array.IndexOf(CType(DATAX656, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA656, 1, 1)
        If Array.IndexOf(CType(DATAX657, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA657, 1, 1)
        If Array.IndexOf(CType(DATAX658, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA658, 1, 1)
        If Array.IndexOf(CType(DATAX659, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA659, 1, 1)
        If Array.IndexOf(CType(DATAX660, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA660, 1, 1)
        If Array.IndexOf(CType(DATAX661, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA661, 1, 1)
        If Array.IndexOf(CType(DATAX662, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA662, 1, 1)
        If Array.IndexOf(CType(DATAX663, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA663, 1, 1)
        If Array.IndexOf(CType(DATAX664, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA664, 1, 1)
        If Array.IndexOf(CType(DATAX665, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA665, 1, 1)
        If Array.IndexOf(CType(DATAX666, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA666, 1, 1)
        If Array.IndexOf(CType(DATAX667, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA667, 1, 1)
        If Array.IndexOf(CType(DATAX668, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA668, 1, 1)
        If Array.IndexOf(CType(DATAX669, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA669, 1, 1)
        If Array.IndexOf(CType(DATAX670, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA670, 1, 1)
        If Array.IndexOf(CType(DATAX671, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA671, 1, 1)
        If Array.IndexOf(CType(DATAX672, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA672, 1, 1)
        If Array.IndexOf(CType(DATAX673, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA673, 1, 1)
        If Array.IndexOf(CType(DATAX674, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA674, 1, 1)
        If Array.IndexOf(CType(DATAX675, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA675, 1, 1)
        If Array.IndexOf(CType(DATAX676, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA676, 1, 1)
        If Array.IndexOf(CType(DATAX677, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA677, 1, 1)
        If Array.IndexOf(CType(DATAX678, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA678, 1, 1)
        If Array.IndexOf(CType(DATAX679, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA679, 1, 1)
        If Array.IndexOf(CType(DATAX680, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA680, 1, 1)
        If Array.IndexOf(CType(DATAX681, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA681, 1, 1)
        If Array.IndexOf(CType(DATAX682, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA682, 1, 1)
        If Array.IndexOf(CType(DATAX683, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA683, 1, 1)
        If Array.IndexOf(CType(DATAX684, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA684, 1, 1)
        If Array.IndexOf(CType(DATAX685, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA685, 1, 1)
        If Array.IndexOf(CType(DATAX686, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA686, 1, 1)
        If Array.IndexOf(CType(DATAX687, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA687, 1, 1)
        If Array.IndexOf(CType(DATAX688, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA688, 1, 1)
        If Array.IndexOf(CType(DATAX689, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA689, 1, 1)
        If Array.IndexOf(CType(DATAX690, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA690, 1, 1)
        If Array.IndexOf(CType(DATAX691, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA691, 1, 1)
        If Array.IndexOf(CType(DATAX692, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA692, 1, 1)
        If Array.IndexOf(CType(DATAX693, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA693, 1, 1)
        If Array.IndexOf(CType(DATAX694, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA694, 1, 1)
        If Array.IndexOf(CType(DATAX695, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA695, 1, 1)
        If Array.IndexOf(CType(DATAX696, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA696, 1, 1)
        If Array.IndexOf(CType(DATAX697, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA697, 1, 1)
        If Array.IndexOf(CType(DATAX698, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA698, 1, 1)
        If Array.IndexOf(CType(DATAX699, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA699, 1, 1)
        If Array.IndexOf(CType(DATAX700, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA700, 1, 1)
        If Array.IndexOf(CType(DATAX701, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA701, 1, 1)
        If Array.IndexOf(CType(DATAX702, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA702, 1, 1)
        If Array.IndexOf(CType(DATAX703, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA703, 1, 1)
        If Array.IndexOf(CType(DATAX704, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA704, 1, 1)
        If Array.IndexOf(CType(DATAX705, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA705, 1, 1)
        If Array.IndexOf(CType(DATAX706, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA706, 1, 1)
        If Array.IndexOf(CType(DATAX707, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA707, 1, 1)
        If Array.IndexOf(CType(DATAX708, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA708, 1, 1)
        If Array.IndexOf(CType(DATAX709, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA709, 1, 1)
        If Array.IndexOf(CType(DATAX710, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA710, 1, 1)
        If Array.IndexOf(CType(DATAX711, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA711, 1, 1)
        If Array.IndexOf(CType(DATAX712, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA712, 1, 1)
        If Array.IndexOf(CType(DATAX713, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA713, 1, 1)
        If Array.IndexOf(CType(DATAX714, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA714, 1, 1)
        If Array.IndexOf(CType(DATAX715, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA715, 1, 1)
        If Array.IndexOf(CType(DATAX716, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA716, 1, 1)
        If Array.IndexOf(CType(DATAX717, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA717, 1, 1)
        If Array.IndexOf(CType(DATAX718, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA718, 1, 1)
        If Array.IndexOf(CType(DATAX719, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA719, 1, 1)
        If Array.IndexOf(CType(DATAX720, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA720, 1, 1)
        If Array.IndexOf(CType(DATAX721, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA721, 1, 1)
        If Array.IndexOf(CType(DATAX722, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA722, 1, 1)
        If Array.IndexOf(CType(DATAX723, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA723, 1, 1)
        If Array.IndexOf(CType(DATAX724, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA724, 1, 1)
        If Array.IndexOf(CType(DATAX725, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA725, 1, 1)
        If Array.IndexOf(CType(DATAX726, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA726, 1, 1)
        If Array.IndexOf(CType(DATAX727, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA727, 1, 1)
        If Array.IndexOf(CType(DATAX728, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA728, 1, 1)
        If Array.IndexOf(CType(DATAX729, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA729, 1, 1)
        If Array.IndexOf(CType(DATAX730, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA730, 1, 1)
        If Array.IndexOf(CType(DATAX731, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA731, 1, 1)
        If Array.IndexOf(CType(DATAX732, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA732, 1, 1)
        If Array.IndexOf(CType(DATAX733, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA733, 1, 1)
        If Array.IndexOf(CType(DATAX734, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA734, 1, 1)
        If Array.IndexOf(CType(DATAX735, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA735, 1, 1)
        If Array.IndexOf(CType(DATAX736, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA736, 1, 1)
        If Array.IndexOf(CType(DATAX737, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA737, 1, 1)
        If Array.IndexOf(CType(DATAX738, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA738, 1, 1)
        If Array.IndexOf(CType(DATAX739, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA739, 1, 1)
        If Array.IndexOf(CType(DATAX740, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA740, 1, 1)
        If Array.IndexOf(CType(DATAX741, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA741, 1, 1)
        If Array.IndexOf(CType(DATAX742, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA742, 1, 1)
        If Array.IndexOf(CType(DATAX743, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA743, 1, 1)
        If Array.IndexOf(CType(DATAX744, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA744, 1, 1)
        If Array.IndexOf(CType(DATAX745, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA745, 1, 1)
        If Array.IndexOf(CType(DATAX746, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA746, 1, 1)
        If Array.IndexOf(CType(DATAX747, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA747, 1, 1)
        If Array.IndexOf(CType(DATAX748, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA748, 1, 1)
        If Array.IndexOf(CType(DATAX749, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA749, 1, 1)
        If Array.IndexOf(CType(DATAX750, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA750, 1, 1)
        If Array.IndexOf(CType(DATAX751, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA751, 1, 1)
        If Array.IndexOf(CType(DATAX752, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA752, 1, 1)
        If Array.IndexOf(CType(DATAX753, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA753, 1, 1)
        If Array.IndexOf(CType(DATAX754, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA754, 1, 1)
        If Array.IndexOf(CType(DATAX755, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA755, 1, 1)
        If Array.IndexOf(CType(DATAX756, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA756, 1, 1)
        If Array.IndexOf(CType(DATAX757, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA757, 1, 1)
        If Array.IndexOf(CType(DATAX758, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA758, 1, 1)
        If Array.IndexOf(CType(DATAX759, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA759, 1, 1)
        If Array.IndexOf(CType(DATAX760, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA760, 1, 1)
        If Array.IndexOf(CType(DATAX761, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA761, 1, 1)
        If Array.IndexOf(CType(DATAX762, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA762, 1, 1)
        If Array.IndexOf(CType(DATAX763, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA763, 1, 1)
        If Array.IndexOf(CType(DATAX764, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA764, 1, 1)
        If Array.IndexOf(CType(DATAX765, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA765, 1, 1)
        If Array.IndexOf(CType(DATAX766, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA766, 1, 1)
        If Array.IndexOf(CType(DATAX767, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA767, 1, 1)
        If Array.IndexOf(CType(DATAX768, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA768, 1, 1)
        If Array.IndexOf(CType(DATAX769, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA769, 1, 1)
        If Array.IndexOf(CType(DATAX770, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA770, 1, 1)
        If Array.IndexOf(CType(DATAX771, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA771, 1, 1)
        If Array.IndexOf(CType(DATAX772, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA772, 1, 1)
        If Array.IndexOf(CType(DATAX773, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA773, 1, 1)
        If Array.IndexOf(CType(DATAX774, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA774, 1, 1)
        If Array.IndexOf(CType(DATAX775, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA775, 1, 1)
        If Array.IndexOf(CType(DATAX776, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA776, 1, 1)
        If Array.IndexOf(CType(DATAX777, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA777, 1, 1)
        If Array.IndexOf(CType(DATAX778, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA778, 1, 1)
        If Array.IndexOf(CType(DATAX779, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA779, 1, 1)
        If Array.IndexOf(CType(DATAX780, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA780, 1, 1)
        If Array.IndexOf(CType(DATAX781, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA781, 1, 1)
        If Array.IndexOf(CType(DATAX782, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA782, 1, 1)
        If Array.IndexOf(CType(DATAX783, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA783, 1, 1)
        If Array.IndexOf(CType(DATAX784, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA784, 1, 1)
        If Array.IndexOf(CType(DATAX785, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA785, 1, 1)
        If Array.IndexOf(CType(DATAX786, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA786, 1, 1)
        If Array.IndexOf(CType(DATAX787, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA787, 1, 1)
        If Array.IndexOf(CType(DATAX788, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA788, 1, 1)
        If Array.IndexOf(CType(DATAX789, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA789, 1, 1)
        If Array.IndexOf(CType(DATAX790, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA790, 1, 1)
        If Array.IndexOf(CType(DATAX791, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA791, 1, 1)
        If Array.IndexOf(CType(DATAX792, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA792, 1, 1)
        If Array.IndexOf(CType(DATAX793, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA793, 1, 1)
        If Array.IndexOf(CType(DATAX794, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA794, 1, 1)
        If Array.IndexOf(CType(DATAX795, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA795, 1, 1)
        If Array.IndexOf(CType(DATAX796, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA796, 1, 1)
        If Array.IndexOf(CType(DATAX797, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA797, 1, 1)
        If Array.IndexOf(CType(DATAX798, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA798, 1, 1)
        If Array.IndexOf(CType(DATAX799, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA799, 1, 1)
        If Array.IndexOf(CType(DATAX800, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA800, 1, 1)
        If Array.IndexOf(CType(DATAX801, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA801, 1, 1)
        If Array.IndexOf(CType(DATAX802, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA802, 1, 1)
        If Array.IndexOf(CType(DATAX803, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA803, 1, 1)
        If Array.IndexOf(CType(DATAX804, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA804, 1, 1)
        If Array.IndexOf(CType(DATAX805, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA805, 1, 1)
        If Array.IndexOf(CType(DATAX806, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA806, 1, 1)
        If Array.IndexOf(CType(DATAX807, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA807, 1, 1)
        If Array.IndexOf(CType(DATAX808, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA808, 1, 1)
        If Array.IndexOf(CType(DATAX809, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA809, 1, 1)
        If Array.IndexOf(CType(DATAX810, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA810, 1, 1)
        If Array.IndexOf(CType(DATAX811, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA811, 1, 1)
        If Array.IndexOf(CType(DATAX812, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA812, 1, 1)
        If Array.IndexOf(CType(DATAX813, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA813, 1, 1)
        If Array.IndexOf(CType(DATAX814, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA814, 1, 1)
        If Array.IndexOf(CType(DATAX815, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA815, 1, 1)
        If Array.IndexOf(CType(DATAX816, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA816, 1, 1)
        If Array.IndexOf(CType(DATAX817, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA817, 1, 1)
        If Array.IndexOf(CType(DATAX818, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA818, 1, 1)
        If Array.IndexOf(CType(DATAX819, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA819, 1, 1)
        If Array.IndexOf(CType(DATAX820, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA820, 1, 1)
        If Array.IndexOf(CType(DATAX821, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA821, 1, 1)
        If Array.IndexOf(CType(DATAX822, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA822, 1, 1)
        If Array.IndexOf(CType(DATAX823, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA823, 1, 1)
        If Array.IndexOf(CType(DATAX824, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA824, 1, 1)
        If Array.IndexOf(CType(DATAX825, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA825, 1, 1)
        If Array.IndexOf(CType(DATAX826, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA826, 1, 1)
        If Array.IndexOf(CType(DATAX827, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA827, 1, 1)
        If Array.IndexOf(CType(DATAX828, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA828, 1, 1)
        If Array.IndexOf(CType(DATAX829, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA829, 1, 1)
        If Array.IndexOf(CType(DATAX830, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA830, 1, 1)
        If Array.IndexOf(CType(DATAX831, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA831, 1, 1)
        If Array.IndexOf(CType(DATAX832, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA832, 1, 1)
        If Array.IndexOf(CType(DATAX833, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA833, 1, 1)
        If Array.IndexOf(CType(DATAX834, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA834, 1, 1)
        If Array.IndexOf(CType(DATAX835, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA835, 1, 1)
        If Array.IndexOf(CType(DATAX836, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA836, 1, 1)
        If Array.IndexOf(CType(DATAX837, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA837, 1, 1)
        If Array.IndexOf(CType(DATAX838, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA838, 1, 1)
        If Array.IndexOf(CType(DATAX839, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA839, 1, 1)
        If Array.IndexOf(CType(DATAX840, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA840, 1, 1)
        If Array.IndexOf(CType(DATAX841, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA841, 1, 1)
        If Array.IndexOf(CType(DATAX842, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA842, 1, 1)
        If Array.IndexOf(CType(DATAX843, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA843, 1, 1)
        If Array.IndexOf(CType(DATAX844, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA844, 1, 1)
        If Array.IndexOf(CType(DATAX845, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA845, 1, 1)
        If Array.IndexOf(CType(DATAX846, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA846, 1, 1)
        If Array.IndexOf(CType(DATAX847, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA847, 1, 1)
        If Array.IndexOf(CType(DATAX848, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA848, 1, 1)
        If Array.IndexOf(CType(DATAX849, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA849, 1, 1)
        If Array.IndexOf(CType(DATAX850, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA850, 1, 1)
        If Array.IndexOf(CType(DATAX851, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA851, 1, 1)
        If Array.IndexOf(CType(DATAX852, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA852, 1, 1)
        If Array.IndexOf(CType(DATAX853, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA853, 1, 1)
        If Array.IndexOf(CType(DATAX854, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA854, 1, 1)
        If Array.IndexOf(CType(DATAX855, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA855, 1, 1)
        If Array.IndexOf(CType(DATAX856, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA856, 1, 1)
        If Array.IndexOf(CType(DATAX857, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA857, 1, 1)
        If Array.IndexOf(CType(DATAX858, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA858, 1, 1)
        If Array.IndexOf(CType(DATAX859, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA859, 1, 1)
        If Array.IndexOf(CType(DATAX860, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA860, 1, 1)
        If Array.IndexOf(CType(DATAX861, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA861, 1, 1)
        If Array.IndexOf(CType(DATAX862, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA862, 1, 1)
        If Array.IndexOf(CType(DATAX863, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA863, 1, 1)
        If Array.IndexOf(CType(DATAX864, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA864, 1, 1)
        If Array.IndexOf(CType(DATAX865, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA865, 1, 1)
        If Array.IndexOf(CType(DATAX866, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA866, 1, 1)
        If Array.IndexOf(CType(DATAX867, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA867, 1, 1)
        If Array.IndexOf(CType(DATAX868, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA868, 1, 1)
        If Array.IndexOf(CType(DATAX869, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA869, 1, 1)
        If Array.IndexOf(CType(DATAX870, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA870, 1, 1)
        If Array.IndexOf(CType(DATAX871, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA871, 1, 1)
        If Array.IndexOf(CType(DATAX872, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA872, 1, 1)
        If Array.IndexOf(CType(DATAX873, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA873, 1, 1)
        If Array.IndexOf(CType(DATAX874, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA874, 1, 1)
        If Array.IndexOf(CType(DATAX875, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA875, 1, 1)
        If Array.IndexOf(CType(DATAX876, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA876, 1, 1)
        If Array.IndexOf(CType(DATAX877, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA877, 1, 1)
        If Array.IndexOf(CType(DATAX878, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA878, 1, 1)
        If Array.IndexOf(CType(DATAX879, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA879, 1, 1)
        If Array.IndexOf(CType(DATAX880, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA880, 1, 1)
        If Array.IndexOf(CType(DATAX881, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA881, 1, 1)
        If Array.IndexOf(CType(DATAX882, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA882, 1, 1)
        If Array.IndexOf(CType(DATAX883, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA883, 1, 1)
        If Array.IndexOf(CType(DATAX884, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA884, 1, 1)
        If Array.IndexOf(CType(DATAX885, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA885, 1, 1)
        If Array.IndexOf(CType(DATAX886, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA886, 1, 1)
        If Array.IndexOf(CType(DATAX887, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA887, 1, 1)
        If Array.IndexOf(CType(DATAX888, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA888, 1, 1)
        If Array.IndexOf(CType(DATAX889, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA889, 1, 1)
        If Array.IndexOf(CType(DATAX890, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA890, 1, 1)
        If Array.IndexOf(CType(DATAX891, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA891, 1, 1)
        If Array.IndexOf(CType(DATAX892, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA892, 1, 1)
        If Array.IndexOf(CType(DATAX893, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA893, 1, 1)
        If Array.IndexOf(CType(DATAX894, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA894, 1, 1)
        If Array.IndexOf(CType(DATAX895, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA895, 1, 1)
        If Array.IndexOf(CType(DATAX896, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA896, 1, 1)
        If Array.IndexOf(CType(DATAX897, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA897, 1, 1)
        If Array.IndexOf(CType(DATAX898, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA898, 1, 1)
        If Array.IndexOf(CType(DATAX899, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA899, 1, 1)
        If Array.IndexOf(CType(DATAX900, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA900, 1, 1)
        If Array.IndexOf(CType(DATAX901, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA901, 1, 1)
        If Array.IndexOf(CType(DATAX902, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA902, 1, 1)
        If Array.IndexOf(CType(DATAX903, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA903, 1, 1)
        If Array.IndexOf(CType(DATAX904, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA904, 1, 1)
        If Array.IndexOf(CType(DATAX905, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA905, 1, 1)
        If Array.IndexOf(CType(DATAX906, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA906, 1, 1)
        If Array.IndexOf(CType(DATAX907, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA907, 1, 1)
        If Array.IndexOf(CType(DATAX908, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA908, 1, 1)
        If Array.IndexOf(CType(DATAX909, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA909, 1, 1)
        If Array.IndexOf(CType(DATAX910, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA910, 1, 1)
        If Array.IndexOf(CType(DATAX911, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA911, 1, 1)
        If Array.IndexOf(CType(DATAX912, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA912, 1, 1)
        If Array.IndexOf(CType(DATAX913, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA913, 1, 1)
        If Array.IndexOf(CType(DATAX914, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA914, 1, 1)
        If Array.IndexOf(CType(DATAX915, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA915, 1, 1)
        If Array.IndexOf(CType(DATAX916, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA916, 1, 1)
        If Array.IndexOf(CType(DATAX917, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA917, 1, 1)
        If Array.IndexOf(CType(DATAX918, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA918, 1, 1)
        If Array.IndexOf(CType(DATAX919, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA919, 1, 1)
        If Array.IndexOf(CType(DATAX920, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA920, 1, 1)
        If Array.IndexOf(CType(DATAX921, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA921, 1, 1)
        If Array.IndexOf(CType(DATAX922, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA922, 1, 1)
        If Array.IndexOf(CType(DATAX923, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA923, 1, 1)
        If Array.IndexOf(CType(DATAX924, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA924, 1, 1)
        If Array.IndexOf(CType(DATAX925, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA925, 1, 1)
        If Array.IndexOf(CType(DATAX926, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA926, 1, 1)
        If Array.IndexOf(CType(DATAX927, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA927, 1, 1)
        If Array.IndexOf(CType(DATAX928, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA928, 1, 1)
        If Array.IndexOf(CType(DATAX929, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA929, 1, 1)
        If Array.IndexOf(CType(DATAX930, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA930, 1, 1)
        If Array.IndexOf(CType(DATAX931, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA931, 1, 1)
        If Array.IndexOf(CType(DATAX932, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA932, 1, 1)
        If Array.IndexOf(CType(DATAX933, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA933, 1, 1)
        If Array.IndexOf(CType(DATAX934, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA934, 1, 1)
        If Array.IndexOf(CType(DATAX935, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA935, 1, 1)
        If Array.IndexOf(CType(DATAX936, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA936, 1, 1)
        If Array.IndexOf(CType(DATAX937, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA937, 1, 1)
        If Array.IndexOf(CType(DATAX938, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA938, 1, 1)
        If Array.IndexOf(CType(DATAX939, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA939, 1, 1)
        If Array.IndexOf(CType(DATAX940, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA940, 1, 1)
        If Array.IndexOf(CType(DATAX941, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA941, 1, 1)
        If Array.IndexOf(CType(DATAX942, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA942, 1, 1)
        If Array.IndexOf(CType(DATAX943, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA943, 1, 1)
        If Array.IndexOf(CType(DATAX944, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA944, 1, 1)
        If Array.IndexOf(CType(DATAX945, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA945, 1, 1)
        If Array.IndexOf(CType(DATAX946, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA946, 1, 1)
        If Array.IndexOf(CType(DATAX947, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA947, 1, 1)
        If Array.IndexOf(CType(DATAX948, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA948, 1, 1)
        If Array.IndexOf(CType(DATAX949, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA949, 1, 1)
        If Array.IndexOf(CType(DATAX950, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA950, 1, 1)
        If Array.IndexOf(CType(DATAX951, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA951, 1, 1)
        If Array.IndexOf(CType(DATAX952, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA952, 1, 1)
        If Array.IndexOf(CType(DATAX953, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA953, 1, 1)
        If Array.IndexOf(CType(DATAX954, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA954, 1, 1)
        If Array.IndexOf(CType(DATAX955, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA955, 1, 1)
        If Array.IndexOf(CType(DATAX956, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA956, 1, 1)
        If Array.IndexOf(CType(DATAX957, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA957, 1, 1)
        If Array.IndexOf(CType(DATAX958, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA958, 1, 1)
        If Array.IndexOf(CType(DATAX959, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA959, 1, 1)
        If Array.IndexOf(CType(DATAX960, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA960, 1, 1)
        If Array.IndexOf(CType(DATAX961, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA961, 1, 1)
        If Array.IndexOf(CType(DATAX962, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA962, 1, 1)
        If Array.IndexOf(CType(DATAX963, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA963, 1, 1)
        If Array.IndexOf(CType(DATAX964, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA964, 1, 1)
        If Array.IndexOf(CType(DATAX965, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA965, 1, 1)
        If Array.IndexOf(CType(DATAX966, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA966, 1, 1)
        If Array.IndexOf(CType(DATAX967, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA967, 1, 1)
        If Array.IndexOf(CType(DATAX968, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA968, 1, 1)
        If Array.IndexOf(CType(DATAX969, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA969, 1, 1)
        If Array.IndexOf(CType(DATAX970, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA970, 1, 1)
        If Array.IndexOf(CType(DATAX971, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA971, 1, 1)
        If Array.IndexOf(CType(DATAX972, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA972, 1, 1)
        If Array.IndexOf(CType(DATAX973, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA973, 1, 1)
        If Array.IndexOf(CType(DATAX974, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA974, 1, 1)
        If Array.IndexOf(CType(DATAX975, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA975, 1, 1)
        If Array.IndexOf(CType(DATAX976, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA976, 1, 1)
        If Array.IndexOf(CType(DATAX977, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA977, 1, 1)
        If Array.IndexOf(CType(DATAX978, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA978, 1, 1)
        If Array.IndexOf(CType(DATAX979, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA979, 1, 1)
        If Array.IndexOf(CType(DATAX980, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA980, 1, 1)
        If Array.IndexOf(CType(DATAX981, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA981, 1, 1)
        If Array.IndexOf(CType(DATAX982, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA982, 1, 1)
        If Array.IndexOf(CType(DATAX983, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA983, 1, 1)
        If Array.IndexOf(CType(DATAX984, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA984, 1, 1)
        If Array.IndexOf(CType(DATAX985, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA985, 1, 1)
        If Array.IndexOf(CType(DATAX986, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA986, 1, 1)
        If Array.IndexOf(CType(DATAX987, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA987, 1, 1)
        If Array.IndexOf(CType(DATAX988, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA988, 1, 1)
        If Array.IndexOf(CType(DATAX989, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA989, 1, 1)
        If Array.IndexOf(CType(DATAX990, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA990, 1, 1)
        If Array.IndexOf(CType(DATAX991, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA991, 1, 1)
        If Array.IndexOf(CType(DATAX992, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA992, 1, 1)
        If Array.IndexOf(CType(DATAX993, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA993, 1, 1)
        If Array.IndexOf(CType(DATAX994, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA994, 1, 1)
        If Array.IndexOf(CType(DATAX995, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA995, 1, 1)
        If Array.IndexOf(CType(DATAX996, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA996, 1, 1)
        If Array.IndexOf(CType(DATAX997, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA997, 1, 1)
        If Array.IndexOf(CType(DATAX998, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA998, 1, 1)
        If Array.IndexOf(CType(DATAX999, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA999, 1, 1)
        If Array.IndexOf(CType(DATAX1000, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1000, 1, 1)
        If Array.IndexOf(CType(DATAX1001, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1001, 1, 1)
        If Array.IndexOf(CType(DATAX1002, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1002, 1, 1)
        If Array.IndexOf(CType(DATAX1003, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1003, 1, 1)
        If Array.IndexOf(CType(DATAX1004, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1004, 1, 1)
        If Array.IndexOf(CType(DATAX1005, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1005, 1, 1)
        If Array.IndexOf(CType(DATAX1006, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1006, 1, 1)
        If Array.IndexOf(CType(DATAX1007, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1007, 1, 1)
        If Array.IndexOf(CType(DATAX1008, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1008, 1, 1)
        If Array.IndexOf(CType(DATAX1009, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1009, 1, 1)
        If Array.IndexOf(CType(DATAX1010, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1010, 1, 1)
        If Array.IndexOf(CType(DATAX1011, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1011, 1, 1)
        If Array.IndexOf(CType(DATAX1012, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1012, 1, 1)
        If Array.IndexOf(CType(DATAX1013, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1013, 1, 1)
        If Array.IndexOf(CType(DATAX1014, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1014, 1, 1)
        If Array.IndexOf(CType(DATAX1015, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1015, 1, 1)
        If Array.IndexOf(CType(DATAX1016, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1016, 1, 1)
        If Array.IndexOf(CType(DATAX1017, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1017, 1, 1)
        If Array.IndexOf(CType(DATAX1018, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1018, 1, 1)
        If Array.IndexOf(CType(DATAX1019, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1019, 1, 1)
        If Array.IndexOf(CType(DATAX1020, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1020, 1, 1)
        If Array.IndexOf(CType(DATAX1021, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1021, 1, 1)
        If Array.IndexOf(CType(DATAX1022, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1022, 1, 1)
        If Array.IndexOf(CType(DATAX1023, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1023, 1, 1)
        If Array.IndexOf(CType(DATAX1024, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1024, 1, 1)
        If Array.IndexOf(CType(DATAX1025, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1025, 1, 1)
        If Array.IndexOf(CType(DATAX1026, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1026, 1, 1)
        If Array.IndexOf(CType(DATAX1027, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1027, 1, 1)
        If Array.IndexOf(CType(DATAX1028, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1028, 1, 1)
        If Array.IndexOf(CType(DATAX1029, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1029, 1, 1)
        If Array.IndexOf(CType(DATAX1030, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1030, 1, 1)
        If Array.IndexOf(CType(DATAX1031, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1031, 1, 1)
        If Array.IndexOf(CType(DATAX1032, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1032, 1, 1)
        If Array.IndexOf(CType(DATAX1033, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1033, 1, 1)
        If Array.IndexOf(CType(DATAX1034, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1034, 1, 1)
        If Array.IndexOf(CType(DATAX1035, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1035, 1, 1)
        If Array.IndexOf(CType(DATAX1036, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1036, 1, 1)
        If Array.IndexOf(CType(DATAX1037, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1037, 1, 1)
        If Array.IndexOf(CType(DATAX1038, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1038, 1, 1)
        If Array.IndexOf(CType(DATAX1039, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1039, 1, 1)
        If Array.IndexOf(CType(DATAX1040, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1040, 1, 1)
        If Array.IndexOf(CType(DATAX1041, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1041, 1, 1)
        If Array.IndexOf(CType(DATAX1042, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1042, 1, 1)
        If Array.IndexOf(CType(DATAX1043, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1043, 1, 1)
        If Array.IndexOf(CType(DATAX1044, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1044, 1, 1)
        If Array.IndexOf(CType(DATAX1045, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1045, 1, 1)
        If Array.IndexOf(CType(DATAX1046, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1046, 1, 1)
        If Array.IndexOf(CType(DATAX1047, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1047, 1, 1)
        If Array.IndexOf(CType(DATAX1048, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1048, 1, 1)
        If Array.IndexOf(CType(DATAX1049, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1049, 1, 1)
        If Array.IndexOf(CType(DATAX1050, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1050, 1, 1)
        If Array.IndexOf(CType(DATAX1051, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1051, 1, 1)
        If Array.IndexOf(CType(DATAX1052, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1052, 1, 1)
        If Array.IndexOf(CType(DATAX1053, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1053, 1, 1)
        If Array.IndexOf(CType(DATAX1054, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1054, 1, 1)
        If Array.IndexOf(CType(DATAX1055, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1055, 1, 1)
        If Array.IndexOf(CType(DATAX1056, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1056, 1, 1)
        If Array.IndexOf(CType(DATAX1057, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1057, 1, 1)
        If Array.IndexOf(CType(DATAX1058, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1058, 1, 1)
        If Array.IndexOf(CType(DATAX1059, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1059, 1, 1)
        If Array.IndexOf(CType(DATAX1060, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1060, 1, 1)
        If Array.IndexOf(CType(DATAX1061, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1061, 1, 1)
        If Array.IndexOf(CType(DATAX1062, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1062, 1, 1)
        If Array.IndexOf(CType(DATAX1063, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1063, 1, 1)
        If Array.IndexOf(CType(DATAX1064, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1064, 1, 1)
        If Array.IndexOf(CType(DATAX1065, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1065, 1, 1)
        If Array.IndexOf(CType(DATAX1066, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1066, 1, 1)
        If Array.IndexOf(CType(DATAX1067, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1067, 1, 1)
        If Array.IndexOf(CType(DATAX1068, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1068, 1, 1)
        If Array.IndexOf(CType(DATAX1069, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1069, 1, 1)
        If Array.IndexOf(CType(DATAX1070, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1070, 1, 1)
        If Array.IndexOf(CType(DATAX1071, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1071, 1, 1)
        If Array.IndexOf(CType(DATAX1072, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1072, 1, 1)
        If Array.IndexOf(CType(DATAX1073, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1073, 1, 1)
        If Array.IndexOf(CType(DATAX1074, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1074, 1, 1)
        If Array.IndexOf(CType(DATAX1075, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1075, 1, 1)
        If Array.IndexOf(CType(DATAX1076, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1076, 1, 1)
        If Array.IndexOf(CType(DATAX1077, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1077, 1, 1)
        If Array.IndexOf(CType(DATAX1078, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1078, 1, 1)
        If Array.IndexOf(CType(DATAX1079, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1079, 1, 1)
        If Array.IndexOf(CType(DATAX1080, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1080, 1, 1)
        If Array.IndexOf(CType(DATAX1081, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1081, 1, 1)
        If Array.IndexOf(CType(DATAX1082, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1082, 1, 1)
        If Array.IndexOf(CType(DATAX1083, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1083, 1, 1)
        If Array.IndexOf(CType(DATAX1084, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1084, 1, 1)
        If Array.IndexOf(CType(DATAX1085, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1085, 1, 1)
        If Array.IndexOf(CType(DATAX1086, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1086, 1, 1)
        If Array.IndexOf(CType(DATAX1087, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1087, 1, 1)
        If Array.IndexOf(CType(DATAX1088, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1088, 1, 1)
        If Array.IndexOf(CType(DATAX1089, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1089, 1, 1)
        If Array.IndexOf(CType(DATAX1090, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1090, 1, 1)
        If Array.IndexOf(CType(DATAX1091, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1091, 1, 1)
        If Array.IndexOf(CType(DATAX1092, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1092, 1, 1)
        If Array.IndexOf(CType(DATAX1093, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1093, 1, 1)
        If Array.IndexOf(CType(DATAX1094, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1094, 1, 1)
        If Array.IndexOf(CType(DATAX1095, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1095, 1, 1)
        If Array.IndexOf(CType(DATAX1096, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1096, 1, 1)
        If Array.IndexOf(CType(DATAX1097, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1097, 1, 1)
        If Array.IndexOf(CType(DATAX1098, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1098, 1, 1)
        If Array.IndexOf(CType(DATAX1099, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1099, 1, 1)
        If Array.IndexOf(CType(DATAX1100, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1100, 1, 1)
        If Array.IndexOf(CType(DATAX1101, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1101, 1, 1)
        If Array.IndexOf(CType(DATAX1102, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1102, 1, 1)
        If Array.IndexOf(CType(DATAX1103, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1103, 1, 1)
        If Array.IndexOf(CType(DATAX1104, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1104, 1, 1)
        If Array.IndexOf(CType(DATAX1105, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1105, 1, 1)
        If Array.IndexOf(CType(DATAX1106, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1106, 1, 1)
        If Array.IndexOf(CType(DATAX1107, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1107, 1, 1)
        If Array.IndexOf(CType(DATAX1108, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1108, 1, 1)
        If Array.IndexOf(CType(DATAX1109, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1109, 1, 1)
        If Array.IndexOf(CType(DATAX1110, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1110, 1, 1)
        If Array.IndexOf(CType(DATAX1111, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1111, 1, 1)
        If Array.IndexOf(CType(DATAX1112, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1112, 1, 1)
        If Array.IndexOf(CType(DATAX1113, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1113, 1, 1)
        If Array.IndexOf(CType(DATAX1114, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1114, 1, 1)
        If Array.IndexOf(CType(DATAX1115, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1115, 1, 1)
        If Array.IndexOf(CType(DATAX1116, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1116, 1, 1)
        If Array.IndexOf(CType(DATAX1117, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1117, 1, 1)
        If Array.IndexOf(CType(DATAX1118, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1118, 1, 1)
        If Array.IndexOf(CType(DATAX1119, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1119, 1, 1)
        If Array.IndexOf(CType(DATAX1120, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1120, 1, 1)
        If Array.IndexOf(CType(DATAX1121, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1121, 1, 1)
        If Array.IndexOf(CType(DATAX1122, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1122, 1, 1)
        If Array.IndexOf(CType(DATAX1123, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1123, 1, 1)
        If Array.IndexOf(CType(DATAX1124, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1124, 1, 1)
        If Array.IndexOf(CType(DATAX1125, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1125, 1, 1)
        If Array.IndexOf(CType(DATAX1126, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1126, 1, 1)
        If Array.IndexOf(CType(DATAX1127, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1127, 1, 1)
        If Array.IndexOf(CType(DATAX1128, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1128, 1, 1)
        If Array.IndexOf(CType(DATAX1129, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1129, 1, 1)
        If Array.IndexOf(CType(DATAX1130, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1130, 1, 1)
        If Array.IndexOf(CType(DATAX1131, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1131, 1, 1)
        If Array.IndexOf(CType(DATAX1132, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1132, 1, 1)
        If Array.IndexOf(CType(DATAX1133, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1133, 1, 1)
        If Array.IndexOf(CType(DATAX1134, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1134, 1, 1)
        If Array.IndexOf(CType(DATAX1135, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1135, 1, 1)
        If Array.IndexOf(CType(DATAX1136, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1136, 1, 1)
        If Array.IndexOf(CType(DATAX1137, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1137, 1, 1)
        If Array.IndexOf(CType(DATAX1138, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1138, 1, 1)
        If Array.IndexOf(CType(DATAX1139, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1139, 1, 1)
        If Array.IndexOf(CType(DATAX1140, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1140, 1, 1)
        If Array.IndexOf(CType(DATAX1141, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1141, 1, 1)
        If Array.IndexOf(CType(DATAX1142, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1142, 1, 1)
        If Array.IndexOf(CType(DATAX1143, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1143, 1, 1)
        If Array.IndexOf(CType(DATAX1144, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1144, 1, 1)
        If Array.IndexOf(CType(DATAX1145, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1145, 1, 1)
        If Array.IndexOf(CType(DATAX1146, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1146, 1, 1)
        If Array.IndexOf(CType(DATAX1147, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1147, 1, 1)
        If Array.IndexOf(CType(DATAX1148, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1148, 1, 1)
        If Array.IndexOf(CType(DATAX1149, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1149, 1, 1)
        If Array.IndexOf(CType(DATAX1150, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1150, 1, 1)
        If Array.IndexOf(CType(DATAX1151, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1151, 1, 1)
        If Array.IndexOf(CType(DATAX1152, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1152, 1, 1)
        If Array.IndexOf(CType(DATAX1153, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1153, 1, 1)
        If Array.IndexOf(CType(DATAX1154, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1154, 1, 1)
        If Array.IndexOf(CType(DATAX1155, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1155, 1, 1)
        If Array.IndexOf(CType(DATAX1156, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1156, 1, 1)
        If Array.IndexOf(CType(DATAX1157, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1157, 1, 1)
        If Array.IndexOf(CType(DATAX1158, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1158, 1, 1)
        If Array.IndexOf(CType(DATAX1159, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1159, 1, 1)
        If Array.IndexOf(CType(DATAX1160, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1160, 1, 1)
        If Array.IndexOf(CType(DATAX1161, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1161, 1, 1)
        If Array.IndexOf(CType(DATAX1162, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1162, 1, 1)
        If Array.IndexOf(CType(DATAX1163, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1163, 1, 1)
        If Array.IndexOf(CType(DATAX1164, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1164, 1, 1)
        If Array.IndexOf(CType(DATAX1165, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1165, 1, 1)
        If Array.IndexOf(CType(DATAX1166, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1166, 1, 1)
        If Array.IndexOf(CType(DATAX1167, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1167, 1, 1)
        If Array.IndexOf(CType(DATAX1168, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1168, 1, 1)
        If Array.IndexOf(CType(DATAX1169, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1169, 1, 1)
        If Array.IndexOf(CType(DATAX1170, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1170, 1, 1)
        If Array.IndexOf(CType(DATAX1171, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1171, 1, 1)
        If Array.IndexOf(CType(DATAX1172, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1172, 1, 1)
        If Array.IndexOf(CType(DATAX1173, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1173, 1, 1)
        If Array.IndexOf(CType(DATAX1174, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1174, 1, 1)
        If Array.IndexOf(CType(DATAX1175, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1175, 1, 1)
        If Array.IndexOf(CType(DATAX1176, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1176, 1, 1)
        If Array.IndexOf(CType(DATAX1177, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1177, 1, 1)
        If Array.IndexOf(CType(DATAX1178, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1178, 1, 1)
        If Array.IndexOf(CType(DATAX1179, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1179, 1, 1)
        If Array.IndexOf(CType(DATAX1180, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1180, 1, 1)
        If Array.IndexOf(CType(DATAX1181, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1181, 1, 1)
        If Array.IndexOf(CType(DATAX1182, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1182, 1, 1)
        If Array.IndexOf(CType(DATAX1183, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1183, 1, 1)
        If Array.IndexOf(CType(DATAX1184, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1184, 1, 1)
        If Array.IndexOf(CType(DATAX1185, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1185, 1, 1)
        If Array.IndexOf(CType(DATAX1186, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1186, 1, 1)
        If Array.IndexOf(CType(DATAX1187, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1187, 1, 1)
        If Array.IndexOf(CType(DATAX1188, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1188, 1, 1)
        If Array.IndexOf(CType(DATAX1189, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1189, 1, 1)
        If Array.IndexOf(CType(DATAX1190, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1190, 1, 1)
        If Array.IndexOf(CType(DATAX1191, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1191, 1, 1)
        If Array.IndexOf(CType(DATAX1192, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1192, 1, 1)
        If Array.IndexOf(CType(DATAX1193, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1193, 1, 1)
        If Array.IndexOf(CType(DATAX1194, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1194, 1, 1)
        If Array.IndexOf(CType(DATAX1195, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1195, 1, 1)
        If Array.IndexOf(CType(DATAX1196, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1196, 1, 1)
        If Array.IndexOf(CType(DATAX1197, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1197, 1, 1)
        If Array.IndexOf(CType(DATAX1198, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1198, 1, 1)
        If Array.IndexOf(CType(DATAX1199, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1199, 1, 1)
        If Array.IndexOf(CType(DATAX1200, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1200, 1, 1)
        If Array.IndexOf(CType(DATAX1201, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1201, 1, 1)
        If Array.IndexOf(CType(DATAX1202, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1202, 1, 1)
        If Array.IndexOf(CType(DATAX1203, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1203, 1, 1)
        If Array.IndexOf(CType(DATAX1204, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1204, 1, 1)
        If Array.IndexOf(CType(DATAX1205, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1205, 1, 1)
        If Array.IndexOf(CType(DATAX1206, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1206, 1, 1)
        If Array.IndexOf(CType(DATAX1207, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1207, 1, 1)
        If Array.IndexOf(CType(DATAX1208, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1208, 1, 1)
        If Array.IndexOf(CType(DATAX1209, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1209, 1, 1)
        If Array.IndexOf(CType(DATAX1210, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1210, 1, 1)
        If Array.IndexOf(CType(DATAX1211, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1211, 1, 1)
        If Array.IndexOf(CType(DATAX1212, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1212, 1, 1)
        If Array.IndexOf(CType(DATAX1213, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1213, 1, 1)
        If Array.IndexOf(CType(DATAX1214, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1214, 1, 1)
        If Array.IndexOf(CType(DATAX1215, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1215, 1, 1)
        If Array.IndexOf(CType(DATAX1216, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1216, 1, 1)
        If Array.IndexOf(CType(DATAX1217, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1217, 1, 1)
        If Array.IndexOf(CType(DATAX1218, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1218, 1, 1)
        If Array.IndexOf(CType(DATAX1219, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1219, 1, 1)
        If Array.IndexOf(CType(DATAX1220, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1220, 1, 1)
        If Array.IndexOf(CType(DATAX1221, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1221, 1, 1)
        If Array.IndexOf(CType(DATAX1222, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1222, 1, 1)
        If Array.IndexOf(CType(DATAX1223, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1223, 1, 1)
        If Array.IndexOf(CType(DATAX1224, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1224, 1, 1)
        If Array.IndexOf(CType(DATAX1225, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1225, 1, 1)
        If Array.IndexOf(CType(DATAX1226, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1226, 1, 1)
        If Array.IndexOf(CType(DATAX1227, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1227, 1, 1)
        If Array.IndexOf(CType(DATAX1228, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1228, 1, 1)
        If Array.IndexOf(CType(DATAX1229, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1229, 1, 1)
        If Array.IndexOf(CType(DATAX1230, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1230, 1, 1)
        If Array.IndexOf(CType(DATAX1231, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1231, 1, 1)
        If Array.IndexOf(CType(DATAX1232, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1232, 1, 1)
        If Array.IndexOf(CType(DATAX1233, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1233, 1, 1)
        If Array.IndexOf(CType(DATAX1234, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1234, 1, 1)
        If Array.IndexOf(CType(DATAX1235, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1235, 1, 1)
        If Array.IndexOf(CType(DATAX1236, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1236, 1, 1)
        If Array.IndexOf(CType(DATAX1237, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1237, 1, 1)
        If Array.IndexOf(CType(DATAX1238, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1238, 1, 1)
        If Array.IndexOf(CType(DATAX1239, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1239, 1, 1)
        If Array.IndexOf(CType(DATAX1240, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1240, 1, 1)
        If Array.IndexOf(CType(DATAX1241, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1241, 1, 1)
        If Array.IndexOf(CType(DATAX1242, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1242, 1, 1)
        If Array.IndexOf(CType(DATAX1243, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1243, 1, 1)
        If Array.IndexOf(CType(DATAX1244, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1244, 1, 1)
        If Array.IndexOf(CType(DATAX1245, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1245, 1, 1)
        If Array.IndexOf(CType(DATAX1246, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1246, 1, 1)
        If Array.IndexOf(CType(DATAX1247, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1247, 1, 1)
        If Array.IndexOf(CType(DATAX1248, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1248, 1, 1)
        If Array.IndexOf(CType(DATAX1249, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1249, 1, 1)
        If Array.IndexOf(CType(DATAX1250, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1250, 1, 1)
        If Array.IndexOf(CType(DATAX1251, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1251, 1, 1)
        If Array.IndexOf(CType(DATAX1252, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1252, 1, 1)
        If Array.IndexOf(CType(DATAX1253, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1253, 1, 1)
        If Array.IndexOf(CType(DATAX1254, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1254, 1, 1)
        If Array.IndexOf(CType(DATAX1255, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1255, 1, 1)
        If Array.IndexOf(CType(DATAX1256, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1256, 1, 1)
        If Array.IndexOf(CType(DATAX1257, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1257, 1, 1)
        If Array.IndexOf(CType(DATAX1258, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1258, 1, 1)
        If Array.IndexOf(CType(DATAX1259, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1259, 1, 1)
        If Array.IndexOf(CType(DATAX1260, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1260, 1, 1)
        If Array.IndexOf(CType(DATAX1261, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1261, 1, 1)
        If Array.IndexOf(CType(DATAX1262, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1262, 1, 1)
        If Array.IndexOf(CType(DATAX1263, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1263, 1, 1)
        If Array.IndexOf(CType(DATAX1264, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1264, 1, 1)
        If Array.IndexOf(CType(DATAX1265, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1265, 1, 1)
        If Array.IndexOf(CType(DATAX1266, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1266, 1, 1)
        If Array.IndexOf(CType(DATAX1267, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1267, 1, 1)
        If Array.IndexOf(CType(DATAX1268, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1268, 1, 1)
        If Array.IndexOf(CType(DATAX1269, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1269, 1, 1)
        If Array.IndexOf(CType(DATAX1270, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1270, 1, 1)
        If Array.IndexOf(CType(DATAX1271, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1271, 1, 1)
        If Array.IndexOf(CType(DATAX1272, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1272, 1, 1)
        If Array.IndexOf(CType(DATAX1273, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1273, 1, 1)
        If Array.IndexOf(CType(DATAX1274, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1274, 1, 1)
        If Array.IndexOf(CType(DATAX1275, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1275, 1, 1)
        If Array.IndexOf(CType(DATAX1276, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1276, 1, 1)
        If Array.IndexOf(CType(DATAX1277, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1277, 1, 1)
        If Array.IndexOf(CType(DATAX1278, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1278, 1, 1)
        If Array.IndexOf(CType(DATAX1279, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1279, 1, 1)
        If Array.IndexOf(CType(DATAX1280, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1280, 1, 1)
        If Array.IndexOf(CType(DATAX1281, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1281, 1, 1)
        If Array.IndexOf(CType(DATAX1282, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1282, 1, 1)
        If Array.IndexOf(CType(DATAX1283, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1283, 1, 1)
        If Array.IndexOf(CType(DATAX1284, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1284, 1, 1)
        If Array.IndexOf(CType(DATAX1285, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1285, 1, 1)
        If Array.IndexOf(CType(DATAX1286, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1286, 1, 1)
        If Array.IndexOf(CType(DATAX1287, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1287, 1, 1)
        If Array.IndexOf(CType(DATAX1288, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1288, 1, 1)
        If Array.IndexOf(CType(DATAX1289, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1289, 1, 1)
        If Array.IndexOf(CType(DATAX1290, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1290, 1, 1)
        If Array.IndexOf(CType(DATAX1291, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1291, 1, 1)
        If Array.IndexOf(CType(DATAX1292, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1292, 1, 1)
        If Array.IndexOf(CType(DATAX1293, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1293, 1, 1)
        If Array.IndexOf(CType(DATAX1294, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1294, 1, 1)
        If Array.IndexOf(CType(DATAX1295, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1295, 1, 1)
        If Array.IndexOf(CType(DATAX1296, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1296, 1, 1)
        If Array.IndexOf(CType(DATAX1297, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1297, 1, 1)
        If Array.IndexOf(CType(DATAX1298, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1298, 1, 1)
        If Array.IndexOf(CType(DATAX1299, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1299, 1, 1)
        If Array.IndexOf(CType(DATAX1300, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1300, 1, 1)
        If Array.IndexOf(CType(DATAX1301, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1301, 1, 1)
        If Array.IndexOf(CType(DATAX1302, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1302, 1, 1)
        If Array.IndexOf(CType(DATAX1303, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1303, 1, 1)
        If Array.IndexOf(CType(DATAX1304, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1304, 1, 1)
        If Array.IndexOf(CType(DATAX1305, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1305, 1, 1)
        If Array.IndexOf(CType(DATAX1306, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1306, 1, 1)
        If Array.IndexOf(CType(DATAX1307, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1307, 1, 1)
        If Array.IndexOf(CType(DATAX1308, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1308, 1, 1)
        If Array.IndexOf(CType(DATAX1309, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1309, 1, 1)
        If Array.IndexOf(CType(DATAX1310, Object()), Ch) >= 0 Then Call_First_Codes = Call_First_Codes & Mid(DA1310, 1, 1)
    End Function
End Class
