// Stand-in for DRADEVIO.bt.psa.v3.DataConvertV30.UnityToUnity (data converter library): converts
// V20 and V23 device data to V30 by copying the same-named members from one version to the other.
using System;
using System.Collections;
using System.Reflection;

namespace DRADEVIO.bt.psa.v3.DataConvertV30.UnityToUnity
{
    internal static class CSameNameCopy
    {
        /// <summary>
        /// Copies every readable property of source onto the same-named writable property of
        /// target: values and strings directly, enums by name, lists item by item, and data objects
        /// member by member into a new object of the target's type.
        /// </summary>
        public static void Copy(object source, object target)
        {
            if (source == null || target == null) return;
            foreach (PropertyInfo tp in target.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance))
            {
                if (!tp.CanWrite || tp.GetIndexParameters().Length > 0) continue;
                PropertyInfo sp = source.GetType().GetProperty(tp.Name, BindingFlags.Public | BindingFlags.Instance);
                if (sp == null || !sp.CanRead || sp.GetIndexParameters().Length > 0) continue;
                object v = sp.GetValue(source, null);
                object converted;
                if (TryConvert(v, tp.PropertyType, out converted)) tp.SetValue(target, converted, null);
            }
        }

        private static bool TryConvert(object v, Type to, out object result)
        {
            result = null;
            if (v == null) return !to.IsValueType;
            Type from = v.GetType();
            if (to.IsAssignableFrom(from) && (from.IsValueType || v is string))
            {
                result = v;
                return true;
            }
            if (to.IsEnum)
            {
                string name = v.ToString();
                if (Enum.IsDefined(to, name)) { result = Enum.Parse(to, name); return true; }
                return false;
            }
            if (to == typeof(string)) { result = v.ToString(); return true; }
            if (to.IsPrimitive)
            {
                try { result = Convert.ChangeType(v, to); return true; } catch (Exception) { return false; }
            }
            if (to.IsAbstract || to.GetConstructor(Type.EmptyTypes) == null) return false;
            object target = Activator.CreateInstance(to);
            IList targetList = target as IList;
            IEnumerable sourceList = v as IEnumerable;
            if (targetList != null && sourceList != null)
            {
                Type item = ItemType(to);
                foreach (object o in sourceList)
                {
                    object c;
                    if (item != null && TryConvert(o, item, out c)) targetList.Add(c);
                }
            }
            Copy(v, target);
            result = target;
            return true;
        }

        private static Type ItemType(Type listType)
        {
            PropertyInfo indexer = listType.GetProperty("Item", new Type[] { typeof(int) });
            return indexer == null ? null : indexer.PropertyType;
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataConvertV30.UnityToUnity.V20toV30
{
    public static class CConvertDevice
    {
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData DataDataToV30(DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData source)
        {
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData ret = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();
            CSameNameCopy.Copy(source, ret);
            return ret;
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataConvertV30.UnityToUnity.V23toV30
{
    public static class CConvertDevice
    {
        public static DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData DataDataToV30(DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData source)
        {
            DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData ret = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();
            CSameNameCopy.Copy(source, ret);
            return ret;
        }
    }
}
