// Support for the data object stand-ins: the deep copy behind every Copy().
using System;
using System.Collections;
using System.Reflection;

namespace DRADEVIO.StubSupport
{
    internal static class DeepCopy
    {
        private static readonly MethodInfo CloneMethod = typeof(object).GetMethod("MemberwiseClone", BindingFlags.Instance | BindingFlags.NonPublic);

        /// <summary>
        /// Copies the object and, recursively, every data object, array and list it holds; strings,
        /// values and other framework objects are shared.
        /// </summary>
        public static object Of(object source)
        {
            if (source == null) return null;
            Type t = source.GetType();
            if (t.IsPrimitive || t.IsEnum || source is string || t.IsValueType && t.Namespace != null && t.Namespace.StartsWith("System")) return source;
            Array a = source as Array;
            if (a != null)
            {
                Array c = (Array)a.Clone();
                for (int i = 0; i < c.Length; i++) c.SetValue(Of(a.GetValue(i)), i);
                return c;
            }
            if (t == typeof(ArrayList))
            {
                ArrayList c = new ArrayList();
                foreach (object o in (ArrayList)source) c.Add(Of(o));
                return c;
            }
            if (t == typeof(Hashtable))
            {
                Hashtable c = new Hashtable();
                foreach (DictionaryEntry e in (Hashtable)source) c[e.Key] = Of(e.Value);
                return c;
            }
            if (t.Namespace == null || !t.Namespace.StartsWith("DRADEVIO")) return source;
            object copy = CloneMethod.Invoke(source, null);
            for (Type cur = t; cur != null && cur != typeof(object); cur = cur.BaseType)
            {
                foreach (FieldInfo f in cur.GetFields(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly))
                {
                    object v = f.GetValue(source);
                    if (v == null || v is string || f.FieldType.IsPrimitive || f.FieldType.IsEnum) continue;
                    if (typeof(Delegate).IsAssignableFrom(f.FieldType)) continue;
                    f.SetValue(copy, Of(v));
                }
            }
            return copy;
        }
    }
}
