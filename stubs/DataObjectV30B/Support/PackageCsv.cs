// Support for the data object stand-ins: the package-data (CSV) form of a data object. The header
// names every value of the object by its member path (e.g. "SendConfiguration.AddressInfo.FaxMode"),
// and a record holds the values in the same order, quoted, so a record can be read back by name.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Reflection;
using System.Text;

namespace DRADEVIO.StubSupport
{
    internal static class PackageCsv
    {
        public static string Header(Type t)
        {
            List<string> names = new List<string>();
            Collect(t, "", names, 0);
            return string.Join(",", names.ToArray());
        }

        public static string Record(object o)
        {
            List<string> names = new List<string>();
            Collect(o.GetType(), "", names, 0);
            StringBuilder sb = new StringBuilder();
            for (int i = 0; i < names.Count; i++)
            {
                if (i > 0) sb.Append(',');
                object v = Value(o, names[i]);
                sb.Append('"').Append(Convert.ToString(v).Replace("\"", "\"\"")).Append('"');
            }
            return sb.ToString();
        }

        private static bool IsLeaf(Type t)
        {
            return t.IsPrimitive || t.IsEnum || t == typeof(string) || t == typeof(decimal) || t == typeof(DateTime) || t == typeof(byte[]);
        }

        private static void Collect(Type t, string prefix, List<string> names, int depth)
        {
            if (depth > 6) return;
            foreach (PropertyInfo p in t.GetProperties(BindingFlags.Public | BindingFlags.Instance))
            {
                if (p.GetIndexParameters().Length > 0) continue;
                if (IsLeaf(p.PropertyType)) names.Add(prefix + p.Name);
                else if (!typeof(IEnumerable).IsAssignableFrom(p.PropertyType) && p.PropertyType.Namespace != null && p.PropertyType.Namespace.StartsWith("DRADEVIO"))
                    Collect(p.PropertyType, prefix + p.Name + ".", names, depth + 1);
            }
            foreach (FieldInfo f in t.GetFields(BindingFlags.Public | BindingFlags.Instance))
            {
                if (IsLeaf(f.FieldType)) names.Add(prefix + f.Name);
                else if (!typeof(IEnumerable).IsAssignableFrom(f.FieldType) && f.FieldType.Namespace != null && f.FieldType.Namespace.StartsWith("DRADEVIO"))
                    Collect(f.FieldType, prefix + f.Name + ".", names, depth + 1);
            }
        }

        private static object Value(object o, string path)
        {
            foreach (string part in path.Split('.'))
            {
                if (o == null) return null;
                PropertyInfo p = o.GetType().GetProperty(part);
                if (p != null) { o = p.GetValue(o, null); continue; }
                FieldInfo f = o.GetType().GetField(part);
                o = f == null ? null : f.GetValue(o);
            }
            byte[] b = o as byte[];
            if (b != null) return Convert.ToBase64String(b);
            return o;
        }
    }
}
