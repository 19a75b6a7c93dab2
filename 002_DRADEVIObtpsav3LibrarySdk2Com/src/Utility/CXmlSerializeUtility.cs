/*
 * Converts objects to XML strings and back with XmlSerializer, using a namespace the caller passes
 * in. Serialization writes into an in-memory UTF-8 stream, rewinds it, drops the declaration line,
 * rejoins the remaining lines and lowercases True/False element text. Deserialization reads
 * straight from a string. Neither method keeps state between calls, and both report failure
 * through the return value instead of throwing.
 */
using System;
using System.Text;
using System.Xml;
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// XMLシリアライズ・デシリアライズ用ユーティリティクラスです
    /// </summary>
    public class CXmlSerializeUtility
    {
        /// <summary>
        /// 指定されたオブジェクトをXMLにシリアライズします
        /// </summary>
        /// <param name="targetObject">シリアライズ対象のオブジェクト</param>
        /// <param name="targetType">シリアライズ対象オブジェクトの型</param>
        /// <param name="MessageNamespace">XML名前空間</param>
        /// <returns>XMLデータ</returns>
        public static string GetSerializedXml(object targetObject, Type targetType, string MessageNamespace)
        {

            // Declared outside the try so the finally block can close whichever of them were
            // created before a failure.
            System.Xml.Serialization.XmlSerializer serializer = null;
            System.IO.MemoryStream serialStream = null;
            System.IO.StreamWriter writer = null;
            System.IO.StreamReader reader = null;
            StringBuilder returnCode = null;
            // Any exception is caught below and turned into an empty string, for example a null
            // argument or a type XmlSerializer cannot handle.
            try
            {
                //Xmlの名前空間の設定
                System.Xml.Serialization.XmlSerializerNamespaces ns = new XmlSerializerNamespaces();
                // Passing a non-empty namespace set binds the prefix m and stops the serializer
                // from adding its default xsi and xsd declarations.
                ns.Add("m", MessageNamespace);

                //シリアライズ
                serialStream = new System.IO.MemoryStream();
                writer = new System.IO.StreamWriter(serialStream, Encoding.UTF8);
                serializer = new System.Xml.Serialization.XmlSerializer(targetType);
                serializer.Serialize(writer, targetObject, ns); 

                //戻り値生成
                writer.Flush();
                // Flush moves the buffered text into the MemoryStream, and the rewind lets the
                // reader start at byte 0; skipping either leaves nothing to read.
                serialStream.Position = 0;

                //文字列作成
                returnCode = new StringBuilder();
                reader = new System.IO.StreamReader(serialStream);
                // The serializer puts the XML declaration alone on the first line, so discarding
                // it makes the result start at the root element.
                reader.ReadLine();   //XMLヘッダー改行までを削除

                //1行ずつ連結
                while (reader.Peek() >= 0)
                {
                    // Each line is followed by Environment.NewLine, the last one included, so the
                    // result ends with a line break and uses the platform line ending.
                    returnCode.Append(reader.ReadLine());
                    returnCode.Append(System.Environment.NewLine);
                }

                //OpenSSL互換のため、XmlSerializerが自動生成する真偽値変数を小文字形式に変換する
                returnCode.Replace(">False<", ">false<");
                // Matches any element whose whole text is True or False, so a string member
                // holding exactly that word is lowercased too.
                returnCode.Replace(">True<", ">true<");

                return returnCode.ToString();
            }
            catch (Exception)
            {
                //エラー発生時は空を返却
                return "";
            }
            finally
            {
                //Closeして開放
                if (reader != null)
                {
                    // Each close sits in its own try, so one failure neither skips the later
                    // closes nor replaces the value already chosen by the try or catch block.
                    try { reader.Close(); } catch (Exception closeEx) { } finally { reader = null; }
                }

                returnCode = null;

                if (writer != null)
                {
                    try { writer.Close(); } catch (Exception closeEx) { } finally { writer = null; }
                }

                if (serialStream != null)
                {
                    try { serialStream.Close(); } catch (Exception closeEx) { } finally { serialStream = null; }
                }

                if (serializer != null)
                {
                    serializer = null;
                }
            }
        }

        /// <summary>
        /// XMLデータから、指定された型のオブジェクトにデシリアライズします
        /// </summary>
        /// <param name="sourceXml">デシリアライズ元XMLデータ</param>
        /// <param name="targetType">デシリアライズ後の型</param>
        /// <param name="MessageNamespace">名前空間</param>
        /// <returns>指定された型のオブジェクト</returns>
        public static object GetDeserializedObject(string sourceXml, Type targetType, string MessageNamespace)
        {
            System.Xml.Serialization.XmlSerializer deserializer = null;
            System.IO.StringReader reader = null;

            // A null sourceXml, malformed XML or a root that does not match targetType ends in
            // null. A successful result is typed object and needs a cast.
            try
            {
                //ns
                System.Xml.Serialization.XmlSerializerNamespaces ns = new XmlSerializerNamespaces();
                ns.Add("m", MessageNamespace);

                //デシリアライズ
                reader = new System.IO.StringReader(sourceXml);
                // MessageNamespace becomes the default namespace for elements of targetType that
                // declare none, so the root must be in it to deserialize.
                deserializer = new System.Xml.Serialization.XmlSerializer(targetType, MessageNamespace);
                return deserializer.Deserialize(reader);
            }
            catch (Exception)
            {
                //エラー発生時はnullを返却
                return null;
            }
            finally
            {
                if (reader != null)
                {
                    try { reader.Close(); } catch (Exception closeEx) { } finally { reader = null; }
                }
                if (deserializer != null)
                {
                    deserializer = null;
                }
            }
        }
    }
}
