/*
 * Extension helpers for building and reading XmlNode trees: creating child elements and CDATA
 * sections appended to a node, reading a CDATA value, and getting or setting attributes. Typed
 * attribute reads fetch the string value and hand it to xConvertTo with a fallback default. Object
 * writes convert the value through ToString and pass it to the string overload.
 */
using System;
using System.Linq;
using System.Xml;

namespace Xtenssions {
    public static class XXmlNode {

        public static XmlNode xCreateChildNode(this XmlNode parentNode, string name) {
            // An XmlDocument's OwnerDocument is null, so when the parent is itself a document,
            // that document must create the element.
            XmlDocument ownerDoc = parentNode is XmlDocument ? (XmlDocument)parentNode : parentNode.OwnerDocument;
            XmlNode node = ownerDoc.CreateElement(name);
            parentNode.AppendChild(node);
            return node;
        }
        public static XmlNode xCreateChildNode(this XmlNode parentNode, string name, string namespaceUri) {
            XmlDocument ownerDoc = parentNode is XmlDocument ? (XmlDocument)parentNode : parentNode.OwnerDocument;
            XmlNode node = ownerDoc.CreateElement(name,namespaceUri);
            parentNode.AppendChild(node);
            return node;
        }
        public static XmlCDataSection xCreateCDataSection(this XmlNode parentNode ) {
            return xCreateCDataSection(parentNode, String.Empty);
        }
        public static XmlCDataSection xCreateCDataSection(this XmlNode parentNode, string data) {
            XmlDocument ownerDoc = parentNode is XmlDocument ? (XmlDocument)parentNode : parentNode.OwnerDocument;
            XmlCDataSection cdata = ownerDoc.CreateCDataSection(data);
            parentNode.AppendChild(cdata);
            return cdata;
        }
        public static string xGetCDataSection(this XmlNode parentNode) {
            // Returns the Value of the first CDATA child only, or null when there is none.
            foreach (var node in parentNode.ChildNodes) {
                if (node is XmlCDataSection)
                    return ((XmlCDataSection)node).Value;
            }
            return null;
        }
    
        public static string xGetAttribute(this XmlNode node, string attributeName) {
            return XXmlNode.xGetAttribute(node, attributeName, (string)null);
        }
        public static string xGetAttribute(this XmlNode node, string attributeName, string defaultValue) {
            XmlAttribute attribute = node.Attributes[attributeName];
            return attribute != null ? attribute.InnerText : defaultValue;
        }
        public static T xGetAttribute<T>(this XmlNode node, string attributeName) {
            return XXmlNode.xGetAttribute<T>(node, attributeName, default(T));
        }
        public static T xGetAttribute<T>(this XmlNode node, string attributeName, T defaultValue) {
            string stringValue = xGetAttribute(node, attributeName); 
            // The string overload returns null for a missing attribute. Whenever xIsNotEmpty
            // rejects the value, defaultValue is returned without calling xConvertTo.
            return stringValue.xIsNotEmpty() ?  stringValue.xConvertTo<T>(defaultValue) : defaultValue;
        }
        public static void xSetAttribute(this XmlNode node, string name, object value) {
            XXmlNode.xSetAttribute(node, name, value != null ? value.ToString() : null);
        }
        public static void xSetAttribute(this XmlNode node, string name, string value) {
            // A null node is ignored. An existing attribute is reused with only its text replaced;
            // otherwise a new attribute is appended.
            if (node != null) {
                XmlAttribute attribute = node.Attributes[name, node.NamespaceURI];
                if (attribute == null) {
                    attribute = node.OwnerDocument.CreateAttribute(name, node.OwnerDocument.NamespaceURI);
                    node.Attributes.Append(attribute);
                }
                attribute.InnerText = value;
            }
        }

    }
}
