using System;
using System.Collections.Generic;
using System.Security.Cryptography.Xml;
using System.Xml;

namespace VellaLio.Taxes.Xades;

/// <summary>
/// Clase heredada de la clase SignedXml que añade soporte
/// para la obtención del elemento que se firma por
/// identificador sin usar el esquema XML
/// </summary>
public class SignedXmlEX : SignedXml
{
    /// <summary>
    /// Lista de objetos (data nodes) dentro del documento XML que se deben firmar.
    /// </summary>
    protected readonly List<DataObject> _dataObjects = new();

    /// <summary>
    /// El nodo raíz del documento XML.
    /// </summary>
    protected XmlElement? _DocumentElement;

    /// <summary>
    /// Prefijo del elemento del firmar, por defecto no tiene, teniendo se asigna a los nodos que contiene la firma.
    /// Util en el caso de los recibos PEPPOL BIS 3.0 y 4096 bits.
    /// </summary>
    public string SignaturePrefix = "";

    /// <summary>
    /// Constructor del nuevo firmante que recibe el documento a firmar
    /// en forma de documento XML.
    /// </summary>
    /// <param name="document">Documento XML que se tiene que firmar</param>
    public SignedXmlEX(XmlDocument document) : base(document)
            => _DocumentElement = document.DocumentElement;

    /// <summary>
    /// Constructor del nuevo firmante que recibe el documento a firmar
    /// en forma de elemento XML.
    /// </summary>
    /// <param name="xmlElement">Elemento del documento XML que contiene el contenido que se desea firmar</param>
    public SignedXmlEX(XmlElement xmlElement) : base(xmlElement)
            => _DocumentElement = xmlElement;

    /// <summary>
    /// Añade un nodo a la colección de nodos a firmar.
    /// </summary>
    /// <param name="dataObject">Nodo a firmar</param>
    public new void AddObject(DataObject dataObject)
    {
        base.AddObject(dataObject);
        _dataObjects.Add(dataObject);
    }

    /// <summary>
    /// Método que recupera el elemento que se ha de firmar
    /// </summary>
    /// <param name="document">Documento XML que se tiene que firmar</param>
    /// <param name="idValue">Identificador del nodo que se ha de firmar</param>
    /// <returns>Nodo XML que se ha de firmar</returns>
    /// <exception cref="ArgumentException">Error en la validación de la firma</exception>
    public override XmlElement? GetIdElement(XmlDocument document, string idValue)
    {
        // Si el identificador es validio será un nodo normal de tipo data data
        if (string.IsNullOrEmpty(idValue))
        {
            return null;
        }

        var elem = base.GetIdElement(document, idValue);
        if (elem != null)
        {
            return elem;
        }

        // Si la coincidencia con el identificador es con la clave será de un elemnto KeyInfo
        if (KeyInfo.Id != null)
        {
            if (idValue.StartsWith(KeyInfo.Id))
            {
                var elemKeyInfo = KeyInfo.GetXml();
                SetPrefixSignature(elemKeyInfo);
                return elemKeyInfo;
            }
        }

        // Si llegamos hasta aquí no es ni un elemento KeyInfo si un elemento normal,
        // se busca por toda la estructura del XML en los nodos data que el usuario indico
        if (_dataObjects.Count == 0)
        {
            return null;
        }

        foreach (DataObject dataObject in _dataObjects)
        {
            var elementToSign = GetElementToSign(dataObject.Data, idValue);
            if (elementToSign != null)
            {
                SetPrefixSignature(elementToSign);

                return elementToSign; // Salimos donde, hemos encontrado el elemento que es
            }
        }

        // Si llegamos hasta aquí is no se ha omitido el id anterior la validación dará error de XML Schema
        throw new ArgumentException("XML invalido en la verificación de la firma");
    }

    /// <summary>
    /// Función recursiva que recorre todo el arbol del documento XML con el fin de
    /// obtener el elemento que contenga el (Id) o el (name) espeficico que se pasa
    /// como parámetro en el método GetIdElement(String Doc,String Id)
    /// </summary>
    /// <param name="children">Colección de nodos dentro del documento XML</param>
    /// <param name="id">Idenficador del nodo que se desea obtener</param>
    /// <returns>Elemento XML que se ha de firmar</returns>
    private XmlElement? GetElementToSign(XmlNodeList children, string id)
    {
        foreach (XmlNode node in children)
        {
            if (node == null)
            {
                continue;
            }

            if (node.Attributes != null)
                foreach (XmlAttribute attValue in node.Attributes)
                {
                    if (attValue != null && string.Compare(attValue.Name, "Id", true) == 0 && attValue.Value == id)
                    {
                        return (XmlElement)node;
                    }
                }

            if (node.HasChildNodes)
            {
                var elemResult = GetElementToSign(node.ChildNodes, id);
                if (elemResult != null)
                {
                    return elemResult;
                }
            }
        }
        return null;
    }

    /// <summary>
    /// Asigna prefijo a elementos generados por System.Security.Cryptography.Xml,
    /// porque no sign NS nativos con prefijo.
    /// </summary>
    /// <param name="elem"></param>
    private void SetPrefixSignature(XmlElement? elem)
    {
        if (_DocumentElement == null)
        {
            return;
        }

        if (!string.IsNullOrWhiteSpace(SignaturePrefix))
        {
            XadesUtils.AssignPrefixToXmlElementTree(elem, SignaturePrefix);
            SetNsPrefixSignature(elem!, "xmlns", "xmlns");

            Set(elem!, "xmlns:" + SignaturePrefix, XmlDsigNamespaceUrl);
        }

        AssignSignatureNamespaces(elem: elem!);
    }

    private void AssignSignatureNamespaces(XmlElement elem)
    {
        XmlAttributeCollection attrs = _DocumentElement!.Attributes;
        for (int i = 0; i < attrs.Count; i++)
        {
            if (attrs[i].Name.StartsWith("xmlns:"))
            {
                Set(elem, attrs[i].Name, attrs[i].Value);
            }
        }
    }

    private void SetNsPrefixSignature(XmlElement elem, string nameSpace, string value)
    {
        Set(elem, nameSpace, _DocumentElement!.GetAttribute(value));
    }

    private void Set(XmlElement elem, string nameSpace, string v)
    {
        if (elem.Attributes[nameSpace] == null)
        {
            elem.SetAttribute(nameSpace, v);
        }
    }
}
