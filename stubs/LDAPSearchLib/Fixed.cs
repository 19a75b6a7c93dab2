// Stand-in for DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed: the enums the LDAP import
// library passes to and gets back from the search library. Where its two search screens use two
// names for one meaning, both names are members with the same value.
namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed
{
    /// <summary>Registry hive that holds the directory server list.</summary>
    public enum ERegistryHKEYPlace
    {
        CURRENT_USER,
        LOCAL_MACHINE
    }

    /// <summary>How a filter value is matched.</summary>
    public enum SEARCH_FILTER_MODE
    {
        /// <summary>(attr=value*)</summary>
        PREFIX_MATCHING,
        /// <summary>(attr=*value*)</summary>
        INCLUDE,
        /// <summary>(attr=value)</summary>
        COMPLETE_MATCHING,
        /// <summary>(!(attr=*value*)): does not contain</summary>
        DELIMITATION,
        /// <summary>Partial match, the same as INCLUDE.</summary>
        PART_MATCH = INCLUDE
    }

    /// <summary>Outcome of a search.</summary>
    public enum ESearchStatus
    {
        SUCCESS = 0,
        NONE = SUCCESS,
        CONNECT_ERROR = 1,
        NO_SERVER = CONNECT_ERROR,
        AUTH_ERROR = 2,
        NOT_FOUND = 3,
        MATCHING_ERR = NOT_FOUND,
        SIZELIMIT = 4,
        TIME_OUT = 5,
        CANCEL = 6,
        ERROR = 7
    }

    /// <summary>Search item the result rows are ordered by (its index in the item list).</summary>
    public enum ESearchKind
    {
        COMMON_NAME = 0
    }
}
