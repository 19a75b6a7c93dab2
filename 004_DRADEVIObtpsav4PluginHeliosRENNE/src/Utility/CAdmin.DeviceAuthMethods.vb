' Builds the selectable list of device authentication methods for a combo box, as one partial
' piece of the shared admin utility class. A single shared function creates a new ArrayList on
' every call and fills it with CComboBoxListItem entries, each pairing a stored value with the
' text shown to the user. The first eighteen entries take their display text from
' CResource.GetResource, so that text follows the resource lookup. The numbered extra card type
' entries are not looked up and show their value string as it stands. No state is kept between
' calls, so callers can change the returned list without touching what later calls return.
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.DirectoryServices.Protocols
Imports System.Security.Permissions
Imports System.Security.Principal

Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DataObjects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Exceptions
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.dao
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.Session
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.Sdk
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.Sdk.Exceptions
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.Sdk.resources
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Models.ViewData
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.dao.pro.DataObjects

Namespace Utility

  Partial Public Class CAdmin

#Region "Method"
    ''' <summary>
    ''' Takes no input and keeps no cache, so each call builds all items and performs eighteen
    ''' resource lookups. The list has 174 items: 18 named methods plus the extra card types from
    ''' 100 to 255 inclusive, which is 255 - 100 + 1 = 156. The list order is fixed, so "None" is
    ''' always at index 0, "Android" at index 17, "ExtraCardType_100" at index 18 and
    ''' "ExtraCardType_255" at index 173. Code that selects an item by position depends on this
    ''' order, so insert new entries with care.
    ''' </summary>
    Public Shared Function GetDeviceAuthMethodItemList() As ArrayList
      ' The first argument of each item is the stored value, and the second is the display text.
      ' The value does not always match its resource key: "Au102" uses
      ' "DeviceAuthMethod_BiometricAuth102", "MifarePid" uses
      ' "DeviceAuthMethod_CardTypeMifare_PID" and "HidIClassSeos" uses
      ' "DeviceAuthMethod_CardTypeHidIClassSEOS". A new named method therefore needs a value and a
      ' resource key chosen separately. Some values differ only in letter case or by a suffix,
      ' such as "Mifare", "MiFareE" and "MifarePid", so each value string must be kept exactly as
      ' written. The extra entries pass their value as the display text, so they show untranslated
      ' labels like "ExtraCardType_142".
      Return New ArrayList From {
          New CComboBoxListItem("None", CResource.GetResource("DeviceAuthMethod_None", "", "")),
          New CComboBoxListItem("Au102", CResource.GetResource("DeviceAuthMethod_BiometricAuth102", "", "")),
          New CComboBoxListItem("Felica", CResource.GetResource("DeviceAuthMethod_CardTypeFelica", "", "")),
          New CComboBoxListItem("Mifare", CResource.GetResource("DeviceAuthMethod_CardTypeMifare", "", "")),
          New CComboBoxListItem("Hid", CResource.GetResource("DeviceAuthMethod_CardTypeHid", "", "")),
          New CComboBoxListItem("HidIClass", CResource.GetResource("DeviceAuthMethod_CardTypeHidiClass", "", "")),
          New CComboBoxListItem("FcfGeneral", CResource.GetResource("DeviceAuthMethod_CardTypeFcfGeneral", "", "")),
          New CComboBoxListItem("FcfCampus", CResource.GetResource("DeviceAuthMethod_CardTypeFcfCampus", "", "")),
          New CComboBoxListItem("Ssfc", CResource.GetResource("DeviceAuthMethod_CardTypeSsfc", "", "")),
          New CComboBoxListItem("MifarePid", CResource.GetResource("DeviceAuthMethod_CardTypeMifare_PID", "", "")),
          New CComboBoxListItem("FelicaPrivate", CResource.GetResource("DeviceAuthMethod_CardTypeFelicaPrivate", "", "")),
          New CComboBoxListItem("Multiple", CResource.GetResource("DeviceAuthMethod_CardTypeMultiple", "", "")),
          New CComboBoxListItem("Indala", CResource.GetResource("DeviceAuthMethod_CardTypeIndala", "", "")),
          New CComboBoxListItem("Text", CResource.GetResource("DeviceAuthMethod_CardTypeText", "", "")),
          New CComboBoxListItem("MiFareE", CResource.GetResource("DeviceAuthMethod_CardTypeMiFareE", "", "")),
          New CComboBoxListItem("HidIClassE", CResource.GetResource("DeviceAuthMethod_CardTypeHidIClassE", "", "")),
          New CComboBoxListItem("HidIClassSeos", CResource.GetResource("DeviceAuthMethod_CardTypeHidIClassSEOS", "", "")),
          New CComboBoxListItem("Android", CResource.GetResource("DeviceAuthMethod_CardTypeAndroid", "", "")),
          New CComboBoxListItem("ExtraCardType_100", "ExtraCardType_100"),
          New CComboBoxListItem("ExtraCardType_101", "ExtraCardType_101"),
          New CComboBoxListItem("ExtraCardType_102", "ExtraCardType_102"),
          New CComboBoxListItem("ExtraCardType_103", "ExtraCardType_103"),
          New CComboBoxListItem("ExtraCardType_104", "ExtraCardType_104"),
          New CComboBoxListItem("ExtraCardType_105", "ExtraCardType_105"),
          New CComboBoxListItem("ExtraCardType_106", "ExtraCardType_106"),
          New CComboBoxListItem("ExtraCardType_107", "ExtraCardType_107"),
          New CComboBoxListItem("ExtraCardType_108", "ExtraCardType_108"),
          New CComboBoxListItem("ExtraCardType_109", "ExtraCardType_109"),
          New CComboBoxListItem("ExtraCardType_110", "ExtraCardType_110"),
          New CComboBoxListItem("ExtraCardType_111", "ExtraCardType_111"),
          New CComboBoxListItem("ExtraCardType_112", "ExtraCardType_112"),
          New CComboBoxListItem("ExtraCardType_113", "ExtraCardType_113"),
          New CComboBoxListItem("ExtraCardType_114", "ExtraCardType_114"),
          New CComboBoxListItem("ExtraCardType_115", "ExtraCardType_115"),
          New CComboBoxListItem("ExtraCardType_116", "ExtraCardType_116"),
          New CComboBoxListItem("ExtraCardType_117", "ExtraCardType_117"),
          New CComboBoxListItem("ExtraCardType_118", "ExtraCardType_118"),
          New CComboBoxListItem("ExtraCardType_119", "ExtraCardType_119"),
          New CComboBoxListItem("ExtraCardType_120", "ExtraCardType_120"),
          New CComboBoxListItem("ExtraCardType_121", "ExtraCardType_121"),
          New CComboBoxListItem("ExtraCardType_122", "ExtraCardType_122"),
          New CComboBoxListItem("ExtraCardType_123", "ExtraCardType_123"),
          New CComboBoxListItem("ExtraCardType_124", "ExtraCardType_124"),
          New CComboBoxListItem("ExtraCardType_125", "ExtraCardType_125"),
          New CComboBoxListItem("ExtraCardType_126", "ExtraCardType_126"),
          New CComboBoxListItem("ExtraCardType_127", "ExtraCardType_127"),
          New CComboBoxListItem("ExtraCardType_128", "ExtraCardType_128"),
          New CComboBoxListItem("ExtraCardType_129", "ExtraCardType_129"),
          New CComboBoxListItem("ExtraCardType_130", "ExtraCardType_130"),
          New CComboBoxListItem("ExtraCardType_131", "ExtraCardType_131"),
          New CComboBoxListItem("ExtraCardType_132", "ExtraCardType_132"),
          New CComboBoxListItem("ExtraCardType_133", "ExtraCardType_133"),
          New CComboBoxListItem("ExtraCardType_134", "ExtraCardType_134"),
          New CComboBoxListItem("ExtraCardType_135", "ExtraCardType_135"),
          New CComboBoxListItem("ExtraCardType_136", "ExtraCardType_136"),
          New CComboBoxListItem("ExtraCardType_137", "ExtraCardType_137"),
          New CComboBoxListItem("ExtraCardType_138", "ExtraCardType_138"),
          New CComboBoxListItem("ExtraCardType_139", "ExtraCardType_139"),
          New CComboBoxListItem("ExtraCardType_140", "ExtraCardType_140"),
          New CComboBoxListItem("ExtraCardType_141", "ExtraCardType_141"),
          New CComboBoxListItem("ExtraCardType_142", "ExtraCardType_142"),
          New CComboBoxListItem("ExtraCardType_143", "ExtraCardType_143"),
          New CComboBoxListItem("ExtraCardType_144", "ExtraCardType_144"),
          New CComboBoxListItem("ExtraCardType_145", "ExtraCardType_145"),
          New CComboBoxListItem("ExtraCardType_146", "ExtraCardType_146"),
          New CComboBoxListItem("ExtraCardType_147", "ExtraCardType_147"),
          New CComboBoxListItem("ExtraCardType_148", "ExtraCardType_148"),
          New CComboBoxListItem("ExtraCardType_149", "ExtraCardType_149"),
          New CComboBoxListItem("ExtraCardType_150", "ExtraCardType_150"),
          New CComboBoxListItem("ExtraCardType_151", "ExtraCardType_151"),
          New CComboBoxListItem("ExtraCardType_152", "ExtraCardType_152"),
          New CComboBoxListItem("ExtraCardType_153", "ExtraCardType_153"),
          New CComboBoxListItem("ExtraCardType_154", "ExtraCardType_154"),
          New CComboBoxListItem("ExtraCardType_155", "ExtraCardType_155"),
          New CComboBoxListItem("ExtraCardType_156", "ExtraCardType_156"),
          New CComboBoxListItem("ExtraCardType_157", "ExtraCardType_157"),
          New CComboBoxListItem("ExtraCardType_158", "ExtraCardType_158"),
          New CComboBoxListItem("ExtraCardType_159", "ExtraCardType_159"),
          New CComboBoxListItem("ExtraCardType_160", "ExtraCardType_160"),
          New CComboBoxListItem("ExtraCardType_161", "ExtraCardType_161"),
          New CComboBoxListItem("ExtraCardType_162", "ExtraCardType_162"),
          New CComboBoxListItem("ExtraCardType_163", "ExtraCardType_163"),
          New CComboBoxListItem("ExtraCardType_164", "ExtraCardType_164"),
          New CComboBoxListItem("ExtraCardType_165", "ExtraCardType_165"),
          New CComboBoxListItem("ExtraCardType_166", "ExtraCardType_166"),
          New CComboBoxListItem("ExtraCardType_167", "ExtraCardType_167"),
          New CComboBoxListItem("ExtraCardType_168", "ExtraCardType_168"),
          New CComboBoxListItem("ExtraCardType_169", "ExtraCardType_169"),
          New CComboBoxListItem("ExtraCardType_170", "ExtraCardType_170"),
          New CComboBoxListItem("ExtraCardType_171", "ExtraCardType_171"),
          New CComboBoxListItem("ExtraCardType_172", "ExtraCardType_172"),
          New CComboBoxListItem("ExtraCardType_173", "ExtraCardType_173"),
          New CComboBoxListItem("ExtraCardType_174", "ExtraCardType_174"),
          New CComboBoxListItem("ExtraCardType_175", "ExtraCardType_175"),
          New CComboBoxListItem("ExtraCardType_176", "ExtraCardType_176"),
          New CComboBoxListItem("ExtraCardType_177", "ExtraCardType_177"),
          New CComboBoxListItem("ExtraCardType_178", "ExtraCardType_178"),
          New CComboBoxListItem("ExtraCardType_179", "ExtraCardType_179"),
          New CComboBoxListItem("ExtraCardType_180", "ExtraCardType_180"),
          New CComboBoxListItem("ExtraCardType_181", "ExtraCardType_181"),
          New CComboBoxListItem("ExtraCardType_182", "ExtraCardType_182"),
          New CComboBoxListItem("ExtraCardType_183", "ExtraCardType_183"),
          New CComboBoxListItem("ExtraCardType_184", "ExtraCardType_184"),
          New CComboBoxListItem("ExtraCardType_185", "ExtraCardType_185"),
          New CComboBoxListItem("ExtraCardType_186", "ExtraCardType_186"),
          New CComboBoxListItem("ExtraCardType_187", "ExtraCardType_187"),
          New CComboBoxListItem("ExtraCardType_188", "ExtraCardType_188"),
          New CComboBoxListItem("ExtraCardType_189", "ExtraCardType_189"),
          New CComboBoxListItem("ExtraCardType_190", "ExtraCardType_190"),
          New CComboBoxListItem("ExtraCardType_191", "ExtraCardType_191"),
          New CComboBoxListItem("ExtraCardType_192", "ExtraCardType_192"),
          New CComboBoxListItem("ExtraCardType_193", "ExtraCardType_193"),
          New CComboBoxListItem("ExtraCardType_194", "ExtraCardType_194"),
          New CComboBoxListItem("ExtraCardType_195", "ExtraCardType_195"),
          New CComboBoxListItem("ExtraCardType_196", "ExtraCardType_196"),
          New CComboBoxListItem("ExtraCardType_197", "ExtraCardType_197"),
          New CComboBoxListItem("ExtraCardType_198", "ExtraCardType_198"),
          New CComboBoxListItem("ExtraCardType_199", "ExtraCardType_199"),
          New CComboBoxListItem("ExtraCardType_200", "ExtraCardType_200"),
          New CComboBoxListItem("ExtraCardType_201", "ExtraCardType_201"),
          New CComboBoxListItem("ExtraCardType_202", "ExtraCardType_202"),
          New CComboBoxListItem("ExtraCardType_203", "ExtraCardType_203"),
          New CComboBoxListItem("ExtraCardType_204", "ExtraCardType_204"),
          New CComboBoxListItem("ExtraCardType_205", "ExtraCardType_205"),
          New CComboBoxListItem("ExtraCardType_206", "ExtraCardType_206"),
          New CComboBoxListItem("ExtraCardType_207", "ExtraCardType_207"),
          New CComboBoxListItem("ExtraCardType_208", "ExtraCardType_208"),
          New CComboBoxListItem("ExtraCardType_209", "ExtraCardType_209"),
          New CComboBoxListItem("ExtraCardType_210", "ExtraCardType_210"),
          New CComboBoxListItem("ExtraCardType_211", "ExtraCardType_211"),
          New CComboBoxListItem("ExtraCardType_212", "ExtraCardType_212"),
          New CComboBoxListItem("ExtraCardType_213", "ExtraCardType_213"),
          New CComboBoxListItem("ExtraCardType_214", "ExtraCardType_214"),
          New CComboBoxListItem("ExtraCardType_215", "ExtraCardType_215"),
          New CComboBoxListItem("ExtraCardType_216", "ExtraCardType_216"),
          New CComboBoxListItem("ExtraCardType_217", "ExtraCardType_217"),
          New CComboBoxListItem("ExtraCardType_218", "ExtraCardType_218"),
          New CComboBoxListItem("ExtraCardType_219", "ExtraCardType_219"),
          New CComboBoxListItem("ExtraCardType_220", "ExtraCardType_220"),
          New CComboBoxListItem("ExtraCardType_221", "ExtraCardType_221"),
          New CComboBoxListItem("ExtraCardType_222", "ExtraCardType_222"),
          New CComboBoxListItem("ExtraCardType_223", "ExtraCardType_223"),
          New CComboBoxListItem("ExtraCardType_224", "ExtraCardType_224"),
          New CComboBoxListItem("ExtraCardType_225", "ExtraCardType_225"),
          New CComboBoxListItem("ExtraCardType_226", "ExtraCardType_226"),
          New CComboBoxListItem("ExtraCardType_227", "ExtraCardType_227"),
          New CComboBoxListItem("ExtraCardType_228", "ExtraCardType_228"),
          New CComboBoxListItem("ExtraCardType_229", "ExtraCardType_229"),
          New CComboBoxListItem("ExtraCardType_230", "ExtraCardType_230"),
          New CComboBoxListItem("ExtraCardType_231", "ExtraCardType_231"),
          New CComboBoxListItem("ExtraCardType_232", "ExtraCardType_232"),
          New CComboBoxListItem("ExtraCardType_233", "ExtraCardType_233"),
          New CComboBoxListItem("ExtraCardType_234", "ExtraCardType_234"),
          New CComboBoxListItem("ExtraCardType_235", "ExtraCardType_235"),
          New CComboBoxListItem("ExtraCardType_236", "ExtraCardType_236"),
          New CComboBoxListItem("ExtraCardType_237", "ExtraCardType_237"),
          New CComboBoxListItem("ExtraCardType_238", "ExtraCardType_238"),
          New CComboBoxListItem("ExtraCardType_239", "ExtraCardType_239"),
          New CComboBoxListItem("ExtraCardType_240", "ExtraCardType_240"),
          New CComboBoxListItem("ExtraCardType_241", "ExtraCardType_241"),
          New CComboBoxListItem("ExtraCardType_242", "ExtraCardType_242"),
          New CComboBoxListItem("ExtraCardType_243", "ExtraCardType_243"),
          New CComboBoxListItem("ExtraCardType_244", "ExtraCardType_244"),
          New CComboBoxListItem("ExtraCardType_245", "ExtraCardType_245"),
          New CComboBoxListItem("ExtraCardType_246", "ExtraCardType_246"),
          New CComboBoxListItem("ExtraCardType_247", "ExtraCardType_247"),
          New CComboBoxListItem("ExtraCardType_248", "ExtraCardType_248"),
          New CComboBoxListItem("ExtraCardType_249", "ExtraCardType_249"),
          New CComboBoxListItem("ExtraCardType_250", "ExtraCardType_250"),
          New CComboBoxListItem("ExtraCardType_251", "ExtraCardType_251"),
          New CComboBoxListItem("ExtraCardType_252", "ExtraCardType_252"),
          New CComboBoxListItem("ExtraCardType_253", "ExtraCardType_253"),
          New CComboBoxListItem("ExtraCardType_254", "ExtraCardType_254"),
          New CComboBoxListItem("ExtraCardType_255", "ExtraCardType_255")
      }

    End Function

#End Region

  End Class
End Namespace
