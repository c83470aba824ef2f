using System.Xml.Serialization;

namespace integrador_bancos
{
    /// <summary>
    /// The older layout of integrador_hubbancario.xml: one banco element per bank, with its url
    /// entries. Read only by MainForm.ConverteBancosFilial.
    /// </summary>
    [XmlRoot("parametros")]
    public class parametros
    {
        [XmlElement("banco")]
        public parametrosBanco[] Items;
    }

    public class parametrosBanco
    {
        public string banco;
        public string plugin;
        [XmlArrayItem("url")]
        public parametrosBancoUrl[] urls;
    }

    public class parametrosBancoUrl
    {
        public string ambiente;
        public string operacao;
        public string endpointhomo;
        public string endpointprod;
    }
}
