/*
 * A typed list of setting-error entries built on CollectionBase, whose protected List does the
 * storage; the wrappers only cast to and from CSetErrorInfo. Copy builds a deep copy entry by
 * entry, and Equals compares two lists position by position with the entry's own Equals, so order
 * matters.
 */
using System;
using System.Collections;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
    /// <summary>
    /// CSetErrorInfoのコレクション.
    /// </summary>
    public class CSetErrorList : CollectionBase
    {
        /// <summary>
        /// Indexer.
        /// </summary>
        public CSetErrorInfo this[int index]
        {
            // Indexes are zero-based; an index outside 0..Count-1 throws
            // ArgumentOutOfRangeException from the underlying list.
            get { return ((CSetErrorInfo)List[index]); }
            set { List[index] = value; }
        }

        /// <summary>
        /// Add
        /// </summary>
        /// <param name="value">挿入する値</param>
        /// <returns>挿入した位置</returns>
        public int Add(CSetErrorInfo value)
        {
            return (List.Add(value));
        }

        /// <summary>
        /// IndexOf
        /// </summary>
        /// <param name="value">探したい値</param>
        /// <returns>値のあるインデックス</returns>
        public int IndexOf(CSetErrorInfo value)
        {
            // IndexOf, Remove and Contains use object.Equals, which CSetErrorInfo does not
            // override (its Equals takes a CSetErrorInfo), so they match by reference, not by ID
            // and code.
            return (List.IndexOf(value));
        }

        /// <summary>
        /// Insert
        /// </summary>
        /// <param name="index">インデックス位置</param>
        /// <param name="value">値</param>
        public void Insert(int index, CSetErrorInfo value)
        {
            List.Insert(index, value);
        }

        /// <summary>
        /// Remove
        /// </summary>
        /// <param name="value">削除したい値</param>
        public void Remove(CSetErrorInfo value)
        {
            List.Remove(value);
        }

        /// <summary>
        /// value　があるか否か
        /// </summary>
        /// <param name="value">探したい値</param>
        /// <returns>value があるかないか</returns>
        public Boolean Contains(CSetErrorInfo value)
        {
            return (List.Contains(value));
        }

        /// <summary>
        /// Each entry is cloned through CSetErrorInfo.Copy, so changing an entry in the copy leaves
        /// this list's entries untouched.
        /// </summary>
        public CSetErrorList Copy()
        {
            CSetErrorList objInfo = new CSetErrorList();
            for (int i = 0; i <= this.Count - 1; i++)
            {
                objInfo.Add(this[i].Copy());
            }
            return objInfo;
        }
        /// <summary>
        /// A null argument or a different Count returns false at once; otherwise entries are
        /// compared at equal indexes, so [A,B] and [B,A] are unequal even with the same members.
        /// </summary>
        public bool Equals(CSetErrorList objInfo)
        {
            if (objInfo == null)
            {
                return false;
            }
            else if (objInfo.Count != this.Count)
            {
                return false;
            }
            for (int i = 0; i <= this.Count - 1; i++)
            {
                if (!objInfo[i].Equals(this[i]))
                {
                    return false;
                }
            }
            return true;
        }
    }
}
