Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.Template
