/*
 * Maps integrador_hubbancario.xml for XmlSerializer. Each child element of filial fills the field
 * with the same name, and the repeated Complemento elements become name and value pairs.
 */
using System.Xml.Serialization;

namespace integrador_hub
{
    /// <summary>
    /// Root of integrador_hubbancario.xml: one filial element per company record.
    /// </summary>
    [XmlRoot("parametros")]
    public class parametros
    {
        [XmlElement("filial")]
        public parametrosFilial[] Items;
    }

    public class parametrosFilial
    {
        public string cnpj;
        public string banco;
        public string plugin;
        public string ambiente;
        public string endpointprodboleto;
        public string endpointhomoboleto;
        public string endpointprodtoken;
        public string endpointhomotoken;
        public string certificado;
        public string senha;
        public string criptografia;
        /// <summary>
        /// XmlElement puts each Complemento directly under filial, with no wrapping element. A
        /// filial that has none leaves this array null after deserializing.
        /// </summary>
        [XmlElement("Complemento")]
        public parametrosFilialComplemento[] Complemento;
    }

    public class parametrosFilialComplemento
    {
        public string Nome;
        public string Valor;
    }
}
