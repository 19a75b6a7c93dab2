' Builds fixed option lists for IPsec and IKE settings, each a new ArrayList of CComboBoxListItem
' objects that pair a literal key string with whatever Library.CResource.GetResource returns for a
' matching resource key. Every method is Shared and touches no class state, and no method depends
' on another, so they can be called in any order and any number of times. Each call creates a new
' list and new items and calls GetResource once per item, with nothing cached, so a caller may
' reorder or remove entries without affecting later calls. Several lists come in pairs that differ
' only by a leading "Off" entry or by entries dropped in a FIPS variant, so the same key can sit
' at different indexes in the two lists of a pair. GetKeyExchangeAuthItemList is the only method
' whose contents depend on an argument.
Imports System
Imports System.Collections


Namespace Utility

    Partial Public Class CAdmin

#Region "[Public Method] "

        ''' <summary>
        ''' Create Ike Authentication Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIkeAlgorithmItemList_Sha2Key() As ArrayList
            ' The function name serves as the local return variable, in the usual Visual Basic
            ' way. Assigning a new ArrayList here is why every call hands back an independent
            ' list. Items are appended in display order: 7 entries, with "Off" at index 0 and
            ' "All" at index 6.
            GetIkeAlgorithmItemList_Sha2Key = New ArrayList()

            ' Only the second constructor argument comes from the resource lookup. The first is a
            ' literal, so changing resource text never changes the keys a caller compares against.
            Dim oHashItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Ike_Algorithm_Off", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            ' oHashItem is reused. Each New makes the variable point to a fresh object after the
            ' previous one has been added, so the list keeps all seven distinct items rather than
            ' seven references to one.
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("256", Library.CResource.GetResource("Ike_Algorithm_256", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("384", Library.CResource.GetResource("Ike_Algorithm_384", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("512", Library.CResource.GetResource("Ike_Algorithm_512", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            ' The combined keys "256_384" and "384_512" and then "All" follow the three single
            ' sizes. Code that picks an entry by position instead of by key depends on this order.
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("256_384", Library.CResource.GetResource("Ike_Algorithm_256_384", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("384_512", Library.CResource.GetResource("Ike_Algorithm_384_512", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("All", Library.CResource.GetResource("Ike_Algorithm_All", "", ""))
            GetIkeAlgorithmItemList_Sha2Key.Add(oHashItem)
            Return GetIkeAlgorithmItemList_Sha2Key
        End Function

        ''' <summary>
        ''' Create Ipsec DiffieHellmanGroup Item List for Ipsec Policy Info table.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecDiffieHellmanGroupItemList1() As ArrayList
            ' 14 entries with no "Off" entry, so index 0 is Group1. The numbers are not
            ' contiguous: Group1, Group2 and Group5 come first, then Group14 through Group24 in
            ' sequence.
            GetIpsecDiffieHellmanGroupItemList1 = New ArrayList()

            ' Each key "GroupN" is paired with the resource key "Ipsec_DiffieHellmanGroupN"
            ' carrying the same N, so a new group needs both strings to agree.
            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group1", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup1", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group2", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup2", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group5", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup5", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group14", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup14", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group15", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup15", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group16", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup16", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group17", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup17", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group18", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup18", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group19", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup19", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group20", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup20", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group21", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup21", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group22", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup22", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group23", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup23", "", ""))
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group24", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup24", "", ""))
            ' Group24 is last, at index 13.
            GetIpsecDiffieHellmanGroupItemList1.Add(oAuthItem)

            Return GetIpsecDiffieHellmanGroupItemList1
        End Function

        ''' <summary>
        ''' Create Ipsec DiffieHellmanGroup Item List for Ipsec Policy Info table.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecDiffieHellmanGroupItemList2() As ArrayList
            ' Same groups as GetIpsecDiffieHellmanGroupItemList1 but with "Off" prepended, giving
            ' 15 entries. Every group therefore sits one index later: Group14 is index 3 in the
            ' first list and index 4 here.
            GetIpsecDiffieHellmanGroupItemList2 = New ArrayList()

            ' The "Off" text comes from "Ike_Algorithm_Off", the same resource key used for "Off"
            ' in the Sha2Key list, so both show the same text.
            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Ike_Algorithm_Off", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group1", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup1", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group2", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup2", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group5", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup5", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group14", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup14", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group15", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup15", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group16", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup16", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group17", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup17", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group18", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup18", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group19", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup19", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group20", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup20", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group21", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup21", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group22", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup22", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group23", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup23", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Group24", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup24", "", ""))
            GetIpsecDiffieHellmanGroupItemList2.Add(oAuthItem)

            ' The two Diffie-Hellman lists are built separately with no shared code, so a group
            ' added to or removed from one must be changed in the other as well.
            Return GetIpsecDiffieHellmanGroupItemList2
        End Function

        ''' <summary>
        ''' Create KeyExchangeAuth_Item List
        ''' </summary>
        ''' <param name="IsCertDisable"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetKeyExchangeAuthItemList(ByVal IsCertDisable As Boolean) As ArrayList
            ' With IsCertDisable True the result has one entry, Psk. With False it has two, Psk
            ' then Cert.
            GetKeyExchangeAuthItemList = New ArrayList()

            ' Psk is added before the flag is tested, so it is present in both cases and always at
            ' index 0.
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Psk", Library.CResource.GetResource("KeyExchangeAuth_Psk", "", ""))
            GetKeyExchangeAuthItemList.Add(oAuthItem1)
            ' Cert is appended after Psk, so enabling it never shifts Psk's index.
            If Not IsCertDisable Then
                Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Cert", Library.CResource.GetResource("KeyExchangeAuth_Cert", "", ""))
                GetKeyExchangeAuthItemList.Add(oAuthItem2)
            End If
            Return GetKeyExchangeAuthItemList
        End Function

        ''' <summary>
        ''' for peer id option
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetKeyExchangeAuthPeerItemList() As ArrayList
            ' Takes no argument and always returns three entries: Psk, Cert, Both. The first two
            ' use the same keys and resource keys as GetKeyExchangeAuthItemList, so a key chosen
            ' from that list also matches an entry here.
            GetKeyExchangeAuthPeerItemList = New ArrayList()
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Psk", Library.CResource.GetResource("KeyExchangeAuth_Psk", "", ""))
            GetKeyExchangeAuthPeerItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Cert", Library.CResource.GetResource("KeyExchangeAuth_Cert", "", ""))
            GetKeyExchangeAuthPeerItemList.Add(oAuthItem2)
            ' "Both" exists only in this list, so GetKeyExchangeAuthItemList will not match a
            ' stored "Both".
            Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Both", Library.CResource.GetResource("KeyExchangeAuth_Both", "", ""))
            GetKeyExchangeAuthPeerItemList.Add(oAuthItem3)

            Return GetKeyExchangeAuthPeerItemList
        End Function

        ''' <summary>
        ''' Create Ike Manual Encryption Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIkeAlgorithmItemList_ManualEncryption() As ArrayList
            ' Six entries, from "Des_Cbc" at index 0 to "Null" at index 5.
            GetIkeAlgorithmItemList_ManualEncryption = New ArrayList()

            ' The key and the resource key are spelled differently ("Des_Cbc" against
            ' "Ike_ManualAlgorithm_Descbc"). When adding entries, copy whole lines so that each
            ' pair stays matched.
            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Des_Cbc", Library.CResource.GetResource("Ike_ManualAlgorithm_Descbc", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("3Des_Cbc", Library.CResource.GetResource("Ike_ManualAlgorithm_3Descbc", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)
            ' AES appears as three separate keys with the key size in the name.
            ' GetIpsecSaEspEncryptionAlgorithmItemList instead has a single "Aes_Cbc" key, so
            ' values from one list do not match keys in the other.
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc128", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_128", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc192", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_192", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc256", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_256", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)
            ' The "Null" key takes its text from "Ike_Algorithm_Off", the same resource used for
            ' "Off" entries in other lists.
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Null", Library.CResource.GetResource("Ike_Algorithm_Off", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption.Add(oAuthItem)

            Return GetIkeAlgorithmItemList_ManualEncryption
        End Function
        ''' <summary>
        ''' Create Ike Manual Encryption Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIkeAlgorithmItemList_ManualEncryption_FipsMode() As ArrayList
            ' Same entries as GetIkeAlgorithmItemList_ManualEncryption without the first,
            ' "Des_Cbc", giving five entries. Each remaining key moves down one index:
            ' "Aes_Cbc256" is index 4 there and index 3 here.
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode = New ArrayList()

            ' The keys and resource keys match the non-FIPS list exactly, so a value stored from
            ' either list matches a key in the other, except for "Des_Cbc".
            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("3Des_Cbc", Library.CResource.GetResource("Ike_ManualAlgorithm_3Descbc", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc128", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_128", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc192", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_192", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode.Add(oAuthItem)
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc256", Library.CResource.GetResource("Ike_ManualAlgorithm_Aescbc_256", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode.Add(oAuthItem)
            ' "Null" is kept in this variant, as the last entry at index 4.
            oAuthItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Null", Library.CResource.GetResource("Ike_Algorithm_Off", "", ""))
            GetIkeAlgorithmItemList_ManualEncryption_FipsMode.Add(oAuthItem)

            Return GetIkeAlgorithmItemList_ManualEncryption_FipsMode
        End Function

        ''' <summary>
        ''' Create Ike Manual Authentication Authentication Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIkeAlgorithmItemList_ManualAhAuth() As ArrayList
            ' Six entries, from "Md5" at index 0 to "AesXcbc" at index 5.
            GetIkeAlgorithmItemList_ManualAhAuth = New ArrayList()

            Dim oHashItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Md5", Library.CResource.GetResource("Ike_ManualAlgorithm_Md5", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha1", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)
            ' Each Sha2 key is paired with the resource key on its own line. The same three pairs
            ' are repeated in the FIPS variant, so a change to one must be copied to the other.
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2256", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_256", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2384", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_384", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2512", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_512", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)
            ' Unlike the other entries here, this resource key starts with "Ike_Algorithm_" rather
            ' than "Ike_ManualAlgorithm_".
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("AesXcbc", Library.CResource.GetResource("Ike_Algorithm_AesXcbc", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth.Add(oHashItem)

            Return GetIkeAlgorithmItemList_ManualAhAuth
        End Function
        ''' <summary>
        ''' Create Ike Manual Authentication Authentication Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIkeAlgorithmItemList_ManualAhAuth_FipsMode() As ArrayList
            ' Four entries: the non-FIPS list minus its first entry ("Md5") and its last
            ' ("AesXcbc"). Indexes shift by one: "Sha1" is index 1 there and 0 here, and "Sha2512"
            ' is index 4 there and 3 here.
            GetIkeAlgorithmItemList_ManualAhAuth_FipsMode = New ArrayList()

            Dim oHashItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha1", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth_FipsMode.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2256", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_256", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth_FipsMode.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2384", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_384", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth_FipsMode.Add(oHashItem)
            oHashItem = New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha2512", Library.CResource.GetResource("Ike_ManualAlgorithm_Sha1_512", "", ""))
            GetIkeAlgorithmItemList_ManualAhAuth_FipsMode.Add(oHashItem)

            Return GetIkeAlgorithmItemList_ManualAhAuth_FipsMode
        End Function

        ''' <summary>
        ''' Create Protocol Discrimination ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetProtocolDiscrimination() As ArrayList
            ' Seven entries with "Off" at index 0. Every resource key shares the prefix
            ' "IpsecProtocolAssign_SecurityProtocol_" followed by the key text.
            GetProtocolDiscrimination = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Off", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Tcp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Tcp", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Udp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Udp", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem2)
            ' Plain ICMP and ICMPv6 come before their echo variants, each as its own key, so
            ' "Icmp" and "Icmp_Echo" are distinct choices rather than one with a modifier.
            Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem3)
            Dim oAuthItem4 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp6", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem4)
            Dim oAuthItem5 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp_Echo", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp_Echo", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem5)
            Dim oAuthItem6 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp6_Echo", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6_Echo", "", ""))
            GetProtocolDiscrimination.Add(oAuthItem6)

            Return GetProtocolDiscrimination
        End Function

        ''' <summary>
        ''' Create Ipsec PolicyDetection ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecPolicyDetectionItemList() As ArrayList
            ' Three entries with no "Off" option. "Both" is first at index 0, then "Send" and
            ' "Rcv".
            GetIpsecPolicyDetectionItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Both", Library.CResource.GetResource("IpsecPolicy_Detection_Both", "", ""))
            GetIpsecPolicyDetectionItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Send", Library.CResource.GetResource("IpsecPolicy_Detection_Send", "", ""))
            GetIpsecPolicyDetectionItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Rcv", Library.CResource.GetResource("IpsecPolicy_Detection_Rcv", "", ""))
            GetIpsecPolicyDetectionItemList.Add(oAuthItem2)

            Return GetIpsecPolicyDetectionItemList
        End Function

        ''' <summary>
        ''' Create Ipsec PolicyAction ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecPolicyActionItemList() As ArrayList
            ' Four entries in the order Protect, Pass, Doscard, Reject. The key "Doscard" and its
            ' resource key are spelled as written here, and callers comparing keys must use the
            ' same spelling.
            GetIpsecPolicyActionItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Protect", Library.CResource.GetResource("IpsecPolicy_Action_Protect", "", ""))
            GetIpsecPolicyActionItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Pass", Library.CResource.GetResource("IpsecPolicy_Action_Pass", "", ""))
            GetIpsecPolicyActionItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Doscard", Library.CResource.GetResource("IpsecPolicy_Action_Doscard", "", ""))
            GetIpsecPolicyActionItemList.Add(oAuthItem2)
            Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Reject", Library.CResource.GetResource("IpsecPolicy_Action_Reject", "", ""))
            GetIpsecPolicyActionItemList.Add(oAuthItem3)

            Return GetIpsecPolicyActionItemList
        End Function

        ''' <summary>
        ''' Create Ipsec_Enable ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecEnableItemList() As ArrayList
            ' The keys "On" and "Off" take their text from the generic resource keys "Enable" and
            ' "Disable" rather than from IPsec-specific ones, so the text is shared with any other
            ' use of those resources.
            GetIpsecEnableItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("Enable", "", ""))
            GetIpsecEnableItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Disable", "", ""))
            GetIpsecEnableItemList.Add(oAuthItem1)

            Return GetIpsecEnableItemList
        End Function

        ''' <summary>
        ''' Create Ipsec Sa Security Protocol ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecSaSecurityProtocolItemList() As ArrayList
            ' Four entries: Off, Ah, Esp, Esp_Ah. The last key has an underscore but its resource
            ' key, "IpsecSa_SecurityProtocol_EspAh", does not.
            GetIpsecSaSecurityProtocolItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecSa_SecurityProtocol_Off", "", ""))
            GetIpsecSaSecurityProtocolItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Ah", Library.CResource.GetResource("IpsecSa_SecurityProtocol_Ah", "", ""))
            GetIpsecSaSecurityProtocolItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Esp", Library.CResource.GetResource("IpsecSa_SecurityProtocol_Esp", "", ""))
            GetIpsecSaSecurityProtocolItemList.Add(oAuthItem2)
            Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Esp_Ah", Library.CResource.GetResource("IpsecSa_SecurityProtocol_EspAh", "", ""))
            GetIpsecSaSecurityProtocolItemList.Add(oAuthItem3)

            Return GetIpsecSaSecurityProtocolItemList
        End Function

        ''' <summary>
        ''' Create Ipsec Pass/Doscard ItemList
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecPassDoscardItemList() As ArrayList
            ' Uses the same "On" and "Off" keys as GetIpsecEnableItemList, but here "On" is paired
            ' with the Pass text and "Off" with the Doscard text. The same stored key therefore
            ' means different things depending on which list it was chosen from.
            GetIpsecPassDoscardItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("IpsecPolicyInfo_Pass", "", ""))
            GetIpsecPassDoscardItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecPolicyInfo_Doscard", "", ""))
            GetIpsecPassDoscardItemList.Add(oAuthItem1)

            Return GetIpsecPassDoscardItemList
        End Function

        ''' <summary>
        ''' Create Ipsec SA Encryption Algorithm Item List for Ipsec SA List.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecSaEspEncryptionAlgorithmItemList() As ArrayList
            ' Six entries with "Off" at index 0 and "Esp_Null" last at index 5, kept as two
            ' separate keys. AES appears as "Aes_Cbc" and "Aes_Ctr" with no key size, unlike the
            ' manual encryption lists.
            GetIpsecSaEspEncryptionAlgorithmItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_Off", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Des_Cbc", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_DesCbc", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("3Des_Cbc", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_3DesCbc", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem2)
            Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Cbc", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCbc", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem3)
            Dim oAuthItem4 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Aes_Ctr", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCtr", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem4)
            Dim oAuthItem5 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Esp_Null", Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_EspNull", "", ""))
            GetIpsecSaEspEncryptionAlgorithmItemList.Add(oAuthItem5)

            Return GetIpsecSaEspEncryptionAlgorithmItemList
        End Function

        ''' <summary>
        ''' Create Ipsec Sa Esp Authentication Algorithm Item List
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetIpsecSaEspAuthAlgorithmItemList() As ArrayList
            ' Three entries: Off, Md5, Sha1. This list has no Sha2 or AesXcbc keys, so values
            ' chosen from GetIkeAlgorithmItemList_ManualAhAuth beyond "Md5" and "Sha1" have no
            ' match here.
            GetIpsecSaEspAuthAlgorithmItemList = New ArrayList()

            Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Off", "", ""))
            GetIpsecSaEspAuthAlgorithmItemList.Add(oAuthItem)
            Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Md5", Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Md5", "", ""))
            GetIpsecSaEspAuthAlgorithmItemList.Add(oAuthItem1)
            Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha1", Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Sha1", "", ""))
            GetIpsecSaEspAuthAlgorithmItemList.Add(oAuthItem2)

            Return GetIpsecSaEspAuthAlgorithmItemList
        End Function

#End Region

    End Class

End Namespace
