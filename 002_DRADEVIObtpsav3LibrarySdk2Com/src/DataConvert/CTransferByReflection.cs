using System;
using System.Collections;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// Copies values between objects of different SDK versions by matching member names, recursing
    /// into nested objects. Any exception inside the try ends the whole transfer silently, so the
    /// members already copied stay and the rest are left untouched.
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
            // Also outside the try, so a null source throws. In a recursive call that exception is
            // caught by the caller's try, which ends the caller's remaining members.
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
                                        // A Nullable field is unwrapped so that ChangeType
                                        // converts to the underlying type. A null source value
                                        // stays null.
                                        Type targetField = Nullable.GetUnderlyingType(objCopyField.FieldType) ?? objCopyField.FieldType;
                                        // ChangeType throws when the string cannot be converted to
                                        // the field type, for example a non-numeric text for an
                                        // int field, and that ends the transfer.
                                        object convertedValue = (objSource == null) ? null : Convert.ChangeType(objSource, targetField);
                                        objCopyField.SetValue(outTarget, convertedValue);
                                    }


                                }

                                else if ("System.Byte[]".Equals(_prop.GetMethod.ReturnType.FullName)) //バイト配列型はスキップ
                                { 
                                } 
                                else if (_prop.PropertyType.Name.Equals("EEditFlag")) //EEditFlag型はスキップ
                                {
                                }
                                else
                                {
                                    object objSource = objCopyProperty.GetValue(inSource);
                                    System.Reflection.FieldInfo objCopyField;
                                    objCopyField = outTarget.GetType().GetField(_prop.Name);
                                    if (objCopyField != null)
                                    {
                                        // For a value-type field this is a boxed copy. Changes
                                        // made by the recursive call are not written back to the
                                        // field, so only reference-type fields receive nested
                                        // values.
                                        Object objTarget = (Object)objCopyField.GetValue(outTarget);

                                        // A null objSource or objTarget makes the recursive call
                                        // throw before its try, which ends this level's remaining
                                        // members.
                                        Transfer(objSource, ref objTarget, ObjCopyMethod);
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
                                        Type targetField = Nullable.GetUnderlyingType(objCopyField.FieldType) ?? objCopyField.FieldType;
                                        object convertedValue = (objSource == null) ? null : Convert.ChangeType(objSource, targetField);
                                        objCopyField.SetValue(outTarget, convertedValue);
                                    }
                                }

                                else if ("System.Byte[]".Equals(_field.FieldType.FullName)) //バイト配列型はスキップ
                                { 
                                } 
                                else if (_field.FieldType.Name.Equals("EEditFlag")) //EEditFlag型はスキップ
                                {
                                }
                                else
                                {
                                    object objSource = _field.GetValue(inSource);
                                    System.Reflection.FieldInfo objCopyField;
                                    objCopyField = outTarget.GetType().GetField(_field.Name);
                                    if (objCopyField != null)
                                    {
                                        // As in the property branch, only a reference-type field
                                        // is updated in place by the recursive call.
                                        Object objTarget = (Object)objCopyField.GetValue(outTarget);

                                        Transfer(objSource, ref objTarget, ObjCopyMethod);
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

    }
}
