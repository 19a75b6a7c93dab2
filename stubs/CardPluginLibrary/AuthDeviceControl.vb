' Stand-in for the card authentication plugin library DRADEVIO.bt.Library.UserAuth.CardPluginLibrary
' (namespace AuthDeviceControl): the card reader plugins the host has, chosen by their ID, and what
' each tells of a card type (the name a card type is shown under).
Namespace DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl

    ''' <summary>
    ''' Card type values map to display names: an ExtraCardType_N member such as ExtraCardType_105
    ''' is shown as "Card type 105", NONE keeps an empty name, and every other member is shown under
    ''' its enum name. GetCardInfo wraps a newly built type info in a CCardInfo on each call.
    ''' AuthPluginList splits the DRADEVIO_CARD_PLUGINS environment variable at commas, trims each
    ''' part and drops blanks. When that variable is unset or empty it falls back to
    ''' KeyBoardEmulation, but a value made only of commas gives an empty list. GetSelectedPlugin
    ''' returns Nothing while SelectedPluginID is empty, and otherwise creates one plugin per ID on
    ''' first request, caching it under a case-insensitive key. IsVLAN is set only through
    ''' CreateDefaultInstance, so the public constructor leaves it False.
    ''' </summary>
    Public Class CCardTypeInfo
        Public Enum ECardType
            NONE = 0
            Android = 1000
            AndroidHCE = 1001
            AsukaCBPRLG = 1002
            FCFCampus = 1003
            FCFGeneral = 1004
            Felica = 1005
            FelicaPrivate = 1006
            HID = 1007
            HIDICodeOrHIDICLASS = 1008
            HidIClass = 1009
            LeastRecentlyUsed = 1010
            Mifare = 1011
            MifareID = 1012
            MifarePID = 1013
            Multi = 1014
            Multiple = 1015
            [Private] = 1016
            SSFC = 1017
            USB_CARDTYPE = 1018
            ExtraCardType_Multiple = 1019
            ExtraCardType_100 = 100
            ExtraCardType_101 = 101
            ExtraCardType_102 = 102
            ExtraCardType_103 = 103
            ExtraCardType_104 = 104
            ExtraCardType_105 = 105
            ExtraCardType_106 = 106
            ExtraCardType_107 = 107
            ExtraCardType_108 = 108
            ExtraCardType_109 = 109
            ExtraCardType_110 = 110
            ExtraCardType_111 = 111
            ExtraCardType_112 = 112
            ExtraCardType_113 = 113
            ExtraCardType_114 = 114
            ExtraCardType_115 = 115
            ExtraCardType_116 = 116
            ExtraCardType_117 = 117
            ExtraCardType_118 = 118
            ExtraCardType_119 = 119
            ExtraCardType_120 = 120
            ExtraCardType_121 = 121
            ExtraCardType_122 = 122
            ExtraCardType_123 = 123
            ExtraCardType_124 = 124
            ExtraCardType_125 = 125
            ExtraCardType_126 = 126
            ExtraCardType_127 = 127
            ExtraCardType_128 = 128
            ExtraCardType_129 = 129
            ExtraCardType_130 = 130
            ExtraCardType_131 = 131
            ExtraCardType_132 = 132
            ExtraCardType_133 = 133
            ExtraCardType_134 = 134
            ExtraCardType_135 = 135
            ExtraCardType_136 = 136
            ExtraCardType_137 = 137
            ExtraCardType_138 = 138
            ExtraCardType_139 = 139
            ExtraCardType_140 = 140
            ExtraCardType_141 = 141
            ExtraCardType_142 = 142
            ExtraCardType_143 = 143
            ExtraCardType_144 = 144
            ExtraCardType_145 = 145
            ExtraCardType_146 = 146
            ExtraCardType_147 = 147
            ExtraCardType_148 = 148
            ExtraCardType_149 = 149
            ExtraCardType_150 = 150
            ExtraCardType_151 = 151
            ExtraCardType_152 = 152
            ExtraCardType_153 = 153
            ExtraCardType_154 = 154
            ExtraCardType_155 = 155
            ExtraCardType_156 = 156
            ExtraCardType_157 = 157
            ExtraCardType_158 = 158
            ExtraCardType_159 = 159
            ExtraCardType_160 = 160
            ExtraCardType_161 = 161
            ExtraCardType_162 = 162
            ExtraCardType_163 = 163
            ExtraCardType_164 = 164
            ExtraCardType_165 = 165
            ExtraCardType_166 = 166
            ExtraCardType_167 = 167
            ExtraCardType_168 = 168
            ExtraCardType_169 = 169
            ExtraCardType_170 = 170
            ExtraCardType_171 = 171
            ExtraCardType_172 = 172
            ExtraCardType_173 = 173
            ExtraCardType_174 = 174
            ExtraCardType_175 = 175
            ExtraCardType_176 = 176
            ExtraCardType_177 = 177
            ExtraCardType_178 = 178
            ExtraCardType_179 = 179
            ExtraCardType_180 = 180
            ExtraCardType_181 = 181
            ExtraCardType_182 = 182
            ExtraCardType_183 = 183
            ExtraCardType_184 = 184
            ExtraCardType_185 = 185
            ExtraCardType_186 = 186
            ExtraCardType_187 = 187
            ExtraCardType_188 = 188
            ExtraCardType_189 = 189
            ExtraCardType_190 = 190
            ExtraCardType_191 = 191
            ExtraCardType_192 = 192
            ExtraCardType_193 = 193
            ExtraCardType_194 = 194
            ExtraCardType_195 = 195
            ExtraCardType_196 = 196
            ExtraCardType_197 = 197
            ExtraCardType_198 = 198
            ExtraCardType_199 = 199
            ExtraCardType_200 = 200
            ExtraCardType_201 = 201
            ExtraCardType_202 = 202
            ExtraCardType_203 = 203
            ExtraCardType_204 = 204
            ExtraCardType_205 = 205
            ExtraCardType_206 = 206
            ExtraCardType_207 = 207
            ExtraCardType_208 = 208
            ExtraCardType_209 = 209
            ExtraCardType_210 = 210
            ExtraCardType_211 = 211
            ExtraCardType_212 = 212
            ExtraCardType_213 = 213
            ExtraCardType_214 = 214
            ExtraCardType_215 = 215
            ExtraCardType_216 = 216
            ExtraCardType_217 = 217
            ExtraCardType_218 = 218
            ExtraCardType_219 = 219
            ExtraCardType_220 = 220
            ExtraCardType_221 = 221
            ExtraCardType_222 = 222
            ExtraCardType_223 = 223
            ExtraCardType_224 = 224
            ExtraCardType_225 = 225
            ExtraCardType_226 = 226
            ExtraCardType_227 = 227
            ExtraCardType_228 = 228
            ExtraCardType_229 = 229
            ExtraCardType_230 = 230
            ExtraCardType_231 = 231
            ExtraCardType_232 = 232
            ExtraCardType_233 = 233
            ExtraCardType_234 = 234
            ExtraCardType_235 = 235
            ExtraCardType_236 = 236
            ExtraCardType_237 = 237
            ExtraCardType_238 = 238
            ExtraCardType_239 = 239
            ExtraCardType_240 = 240
            ExtraCardType_241 = 241
            ExtraCardType_242 = 242
            ExtraCardType_243 = 243
            ExtraCardType_244 = 244
            ExtraCardType_245 = 245
            ExtraCardType_246 = 246
            ExtraCardType_247 = 247
            ExtraCardType_248 = 248
            ExtraCardType_249 = 249
            ExtraCardType_250 = 250
            ExtraCardType_251 = 251
            ExtraCardType_252 = 252
            ExtraCardType_253 = 253
            ExtraCardType_254 = 254
            ExtraCardType_255 = 255
        End Enum

        Public Property CardType As ECardType
        Public Property DisplayCardName As String = ""

        Public Sub New(ByVal _CardType As ECardType)
            CardType = _CardType
            Dim name As String = _CardType.ToString()
            If name.StartsWith("ExtraCardType_") Then
                DisplayCardName = "Card type " & name.Substring("ExtraCardType_".Length)
            ElseIf _CardType <> ECardType.NONE Then
                DisplayCardName = name
            End If
        End Sub
    End Class

    Public Class CCardInfo
        Public Property CardTypeInfo As CCardTypeInfo
        Public Sub New(ByVal _CardTypeInfo As CCardTypeInfo)
            CardTypeInfo = _CardTypeInfo
        End Sub
    End Class

    ''' <summary>One card reader plugin, known by its ID.</summary>
    Partial Public Class CAuthDevicePlugin
        Public ReadOnly Property PluginID As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal _PluginID As String)
            PluginID = _PluginID
        End Sub

        Public Function GetCardInfo(ByVal cardType As CCardTypeInfo.ECardType) As CCardInfo
            Return New CCardInfo(New CCardTypeInfo(cardType))
        End Function
    End Class

    ''' <summary>The card reader plugins; the one of SelectedPluginID answers for the reader in use.</summary>
    Partial Public Class CAuthDeviceController
        Private ReadOnly m_Plugins As New Dictionary(Of String, CAuthDevicePlugin)(StringComparer.OrdinalIgnoreCase)
        Public Property SelectedPluginID As String = ""
        Public ReadOnly Property IsVLAN As Boolean

        Public Sub New()
        End Sub

        Private Sub New(ByVal _IsVLAN As Boolean)
            IsVLAN = _IsVLAN
        End Sub

        Public Shared Function CreateDefaultInstance(ByVal _IsVLAN As Boolean) As CAuthDeviceController
            Return New CAuthDeviceController(_IsVLAN)
        End Function

        ''' <summary>
        ''' The IDs of the card reader plugins the host has: those named in the setting
        ''' DRADEVIO_CARD_PLUGINS (comma separated), else the keyboard-emulation reader.
        ''' </summary>
        Public Function AuthPluginList() As List(Of String)
            Dim setting As String = Environment.GetEnvironmentVariable("DRADEVIO_CARD_PLUGINS")
            If String.IsNullOrEmpty(setting) Then setting = "KeyBoardEmulation"
            Return setting.Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        End Function

        ''' <summary>The plugin of SelectedPluginID (made when first asked for), Nothing when none is selected.</summary>
        Public Function GetSelectedPlugin() As CAuthDevicePlugin
            If String.IsNullOrEmpty(SelectedPluginID) Then Return Nothing
            Dim p As CAuthDevicePlugin = Nothing
            If Not m_Plugins.TryGetValue(SelectedPluginID, p) Then
                p = New CAuthDevicePlugin(SelectedPluginID)
                m_Plugins(SelectedPluginID) = p
            End If
            Return p
        End Function
    End Class
End Namespace
