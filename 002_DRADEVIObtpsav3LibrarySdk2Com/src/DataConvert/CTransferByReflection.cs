using System;
using System.Collections;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// Copies values between objects of different SDK versions by matching member names, recursing
    /// into nested objects. A number, flag, enum or date is assigned in the target member's type
    /// (an enum by name; a name the target's enum lacks leaves that member as it is), and a nested
    /// object that is null on either side is passed over. Any other exception inside the try ends
    /// the whole transfer silently, so the members already copied stay and the rest are left
    /// untouched.
    /// </summary>
    public class CTransferByReflection
    {

        public enum CopyMethod
	    {
            PropToProp, //Global -> .NET側
            PropToField, //Global -> OLD側
		    FieldToField, //OLD -> .NET側
            None, 
	    }



        /// <summary>
        /// outTarget is never reassigned; nested objects are changed in place. ObjCopyMethod picks
        /// which members of the source and target are paired, and None copies nothing.
        /// </summary>
        public static void Transfer(object inSource, ref object outTarget, CTransferByReflection.CopyMethod ObjCopyMethod)
        {
            // A null target throws here, before the try, so the exception reaches the caller.
            outTarget.GetType();
            String sSource;
            // Also outside the try, so a null source throws. The recursive calls below pass only
            // objects that both sides hold.
            Type objSourceType = inSource.GetType();
            System.Reflection.PropertyInfo[] objSourceProperties;
            System.Reflection.FieldInfo[] objSourceFields;
            System.Reflection.PropertyInfo objCopyProperty = null;

            try
            {
                //Globalプロパティ->.NET プロパティ
                if (CopyMethod.PropToProp.Equals(ObjCopyMethod))
                {
                    objSourceProperties = objSourceType.GetProperties();
                    // Only the direct base type is checked, by name. A class that derives from
                    // CollectionBase through an intermediate class is still copied member by
                    // member.
                    if (objSourceType.BaseType.Name.Equals("CollectionBase"))
                    {
                        //リストの場合何もしない
                        return;
                    }
                    foreach (System.Reflection.PropertyInfo _prop in objSourceProperties)
                    {
                        if (_prop.CanRead && _prop.CanWrite)
                        {
                            // _prop is the source's property and this lookup finds the target's
                            // property of the same name; a name the target lacks is skipped.
                            objCopyProperty = outTarget.GetType().GetProperty(_prop.Name);
                            if (objCopyProperty != null)
                            {
                                //string型はnullを考慮する
                                if (_prop.PropertyType.Name.Equals("String"))
                                {
                                    // Convert.ToString turns a null source value into an empty
                                    // string, so the target never receives null here.
                                    sSource = Convert.ToString(_prop.GetValue(inSource, null));
                                    objCopyProperty.SetValue(outTarget, sSource, null);
                            }
                            else if ("System.Byte[]".Equals(_prop.GetMethod.ReturnType.FullName)) //バイト配列型はスキップ
                            { 
                            } 
                            else if (_prop.PropertyType.Name.Equals("EEditFlag")) //EEditFlag型はスキップ
                            {
                            }
                            else if (_prop.PropertyType.IsValueType) //数値・フラグ・列挙体・日付は代入
                            {
                                object convertedValue;
                                if (ConvertValue(_prop.GetValue(inSource, null), objCopyProperty.PropertyType, out convertedValue))
                                {
                                    objCopyProperty.SetValue(outTarget, convertedValue, null);
                                }
                            }
                            else
                            {
                                object sourceValue = _prop.GetValue(inSource, null);
                                object targetValue = objCopyProperty.GetValue(outTarget, null);
                                // A nested object is copied only when both sides already hold an
                                // instance. Nothing is created on the target.
                                if (sourceValue != null && targetValue != null)
                                {
                                    Transfer(sourceValue, ref targetValue, ObjCopyMethod);
                                }

                            }
                        }
                        }
                    }
                }

                ///GlobalのプロパティをOLDのフィールドヘコピー
                else if (CopyMethod.PropToField.Equals(ObjCopyMethod))
                {
                    objSourceProperties = objSourceType.GetProperties();
                    if (objSourceType.BaseType.Name.Equals("CollectionBase"))
                    {
                        //リストの場合何もしない
                        return;
                    }
                    foreach (System.Reflection.PropertyInfo _prop in objSourceProperties)
                    {
                        if (_prop.CanRead && _prop.CanWrite)
                        {
                            objCopyProperty = objSourceType.GetProperty(_prop.Name);
                            if (objCopyProperty != null)
                            {
                                //string型はnullを考慮する
                                if (_prop.PropertyType.Name.Equals("String"))
                                {
                                    object objSource = objCopyProperty.GetValue(inSource);

                                    System.Reflection.FieldInfo objCopyField;
                                    // The field is looked up on the target's runtime type. A
                                    // missing field is skipped without error.
                                    objCopyField = outTarget.GetType().GetField(_prop.Name);
                                    if (objCopyField != null)
                                    {
                                        // ConvertValue converts to the field's type: an enum field
                                        // takes the text by name, and a name it lacks leaves the
                                        // field as it is. ChangeType throws when the string cannot
                                        // be converted, for example a non-numeric text for an int
                                        // field, and that ends the transfer.
                                        object convertedValue;
                                        if (ConvertValue(objSource, objCopyField.FieldType, out convertedValue))
                                        {
                                            objCopyField.SetValue(outTarget, convertedValue);
                                        }
                                    }


                                }

                                else if ("System.Byte[]".Equals(_prop.GetMethod.ReturnType.FullName)) //バイト配列型はスキップ
                                { 
                                } 
                                else if (_prop.PropertyType.Name.Equals("EEditFlag")) //EEditFlag型はスキップ
                                {
                                }
                                else if (_prop.PropertyType.IsValueType) //数値・フラグ・列挙体・日付は代入
                                {
                                    System.Reflection.FieldInfo objCopyField = outTarget.GetType().GetField(_prop.Name);
                                    object convertedValue;
                                    if (objCopyField != null && ConvertValue(objCopyProperty.GetValue(inSource), objCopyField.FieldType, out convertedValue))
                                    {
                                        objCopyField.SetValue(outTarget, convertedValue);
                                    }
                                }
                                else
                                {
                                    object objSource = objCopyProperty.GetValue(inSource);
                                    System.Reflection.FieldInfo objCopyField;
                                    objCopyField = outTarget.GetType().GetField(_prop.Name);
                                    if (objCopyField != null)
                                    {
                                        // Only nested objects reach here; the recursive call
                                        // changes the target's object in place.
                                        Object objTarget = (Object)objCopyField.GetValue(outTarget);

                                        // A nested object is copied only when both sides hold an
                                        // instance, as in the property copy.
                                        if (objSource != null && objTarget != null)
                                        {
                                            Transfer(objSource, ref objTarget, ObjCopyMethod);
                                        }
                                    }

                                }
                            }
                        }
                    }

                }


                //// OLD全フィールド -> .NET 全フィールド一式 
                else if (CopyMethod.FieldToField.Equals(ObjCopyMethod))
                {
                    // Only public instance fields are returned, so private state is never copied.
                    objSourceFields = inSource.GetType().GetFields(System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance);
                    if (objSourceType.BaseType.Name.Equals("CollectionBase"))
                    {
                        //リストの場合何もしない
                        return;
                    }
                    foreach (System.Reflection.FieldInfo _field in objSourceFields)
                    {
                        if (objSourceType.GetField(_field.Name)!=null)
                        {
                            // Const fields are skipped because they cannot be set.
                            if ((!_field.IsLiteral || _field.IsInitOnly))
                            {
                                //string型はnullを考慮する
                                if (_field.FieldType.Name.Equals("String"))
                                {
                                   object objSource = _field.GetValue(inSource);

                                    System.Reflection.FieldInfo objCopyField;
                                    objCopyField = outTarget.GetType().GetField(_field.Name);
                                    if (objCopyField != null)
                                    {
                                        object convertedValue;
                                        if (ConvertValue(objSource, objCopyField.FieldType, out convertedValue))
                                        {
                                            objCopyField.SetValue(outTarget, convertedValue);
                                        }
                                    }
                                }

                                else if ("System.Byte[]".Equals(_field.FieldType.FullName)) //バイト配列型はスキップ
                                { 
                                } 
                                else if (_field.FieldType.Name.Equals("EEditFlag")) //EEditFlag型はスキップ
                                {
                                }
                                else if (_field.FieldType.IsValueType) //数値・フラグ・列挙体・日付は代入
                                {
                                    System.Reflection.FieldInfo objCopyField = outTarget.GetType().GetField(_field.Name);
                                    object convertedValue;
                                    if (objCopyField != null && ConvertValue(_field.GetValue(inSource), objCopyField.FieldType, out convertedValue))
                                    {
                                        objCopyField.SetValue(outTarget, convertedValue);
                                    }
                                }
                                else
                                {
                                    object objSource = _field.GetValue(inSource);
                                    System.Reflection.FieldInfo objCopyField;
                                    objCopyField = outTarget.GetType().GetField(_field.Name);
                                    if (objCopyField != null)
                                    {
                                        // As in the property branch, only nested objects reach
                                        // here, and only when both sides hold one.
                                        Object objTarget = (Object)objCopyField.GetValue(outTarget);

                                        if (objSource != null && objTarget != null)
                                        {
                                            Transfer(objSource, ref objTarget, ObjCopyMethod);
                                        }
                                    }

                                }
                            }
                        }
                    }
                }
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// The value in the target member's type: as it is when the type takes it, an enum by name
        /// (the versions' enums share their names), anything else by Convert.ChangeType; a Nullable
        /// type is unwrapped and null stays null. False, so the member is left as it is, for a name
        /// the target's enum lacks.
        /// </summary>
        private static bool ConvertValue(object value, Type targetType, out object convertedValue)
        {
            Type targetField = Nullable.GetUnderlyingType(targetType) ?? targetType;
            convertedValue = value;
            if (value == null || targetField.IsInstanceOfType(value))
            {
                return true;
            }
            if (targetField.IsEnum)
            {
                convertedValue = Enum.IsDefined(targetField, value.ToString()) ? Enum.Parse(targetField, value.ToString()) : null;
                return convertedValue != null;
            }
            convertedValue = Convert.ChangeType(value, targetField);
            return true;
        }

    }
}
