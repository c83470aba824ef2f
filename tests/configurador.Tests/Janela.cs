/*
 * Test helper that gives each test its own temporary folder as the current directory. It writes
 * the configuration XML and empty plugin files there, opens MainForm, and closes its message boxes
 * while recording their text. Because the current directory is shared by the whole process, the
 * assembly attribute turns off parallel test runs. Dispose restores the previous directory and
 * deletes the folder.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using configurador;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace configurador.Tests
{
    /// <summary>
    /// Opens MainForm as the program does, in a temporary working folder, and answers the message
    /// boxes that its buttons show.
    /// </summary>
    public class Janela : IDisposable
    {
        public readonly string Pasta;
        public MainForm Form;
        public readonly List<string> Mensagens = new List<string>();
        /// <summary>
        /// Saved when the object is built, so that Dispose can restore it.
        /// </summary>
        private readonly string anterior = Directory.GetCurrentDirectory();

        public Janela(string xml, params string[] plugins)
        {
            Pasta = Path.Combine(Path.GetTempPath(), "configurador-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(Pasta);
            Directory.SetCurrentDirectory(Pasta);
            // With null xml, no configuration file is written, so the form opens without one.
            if (xml != null)
                File.WriteAllText("integrador_hubbancario.xml", xml);
            // Only the presence of each file counts here; every one is empty and named
            // hubbancario_<plugin>.dll.
            foreach (string plugin in plugins)
                File.WriteAllText("hubbancario_" + plugin + ".dll", "");
        }

        /// <summary>
        /// Kept apart from the constructor so that a test can first add files, such as a
        /// certificate, that the form reads while loading.
        /// </summary>
        public Janela Abre()
        {
            Form = new MainForm();
            Form.Show();
            Application.DoEvents();
            return this;
        }

        public T C<T>(string nome) where T : Control
        {
            // Find also searches nested controls; a name with no match throws
            // IndexOutOfRangeException.
            return (T)Form.Controls.Find(nome, true)[0];
        }

        public string Texto(string nome) { return C<Control>(nome).Text; }

        public void Escreve(string nome, string texto) { C<Control>(nome).Text = texto; }

        /// <summary>Clicks a button; any message box it opens is closed with resposta.</summary>
        public void Clica(string nome, DialogResult resposta = DialogResult.OK)
        {
            // A WinForms Timer ticks on the UI thread, so it keeps firing inside the modal loop of
            // any box the click opens. This lets it close the box while PerformClick is still
            // blocked.
            Timer timer = new Timer { Interval = 50 };
            timer.Tick += delegate
            {
                foreach (Form aberto in Application.OpenForms)
                    if (aberto != Form && aberto.Visible)
                    {
                        Mensagens.Add(TextoDaCaixa(aberto));
                        aberto.DialogResult = resposta;
                        aberto.Close();
                        // Only one box is closed per tick; a second box opened by the same click
                        // waits 50 ms for the next tick.
                        break;
                    }
            };
            timer.Start();
            try
            {
                C<Button>(nome).PerformClick();
                Application.DoEvents();
            }
            finally
            {
                timer.Dispose();
            }
        }

        private static string TextoDaCaixa(Form caixa)
        {
            // Joins the caption and every private string field with "|". This lets the tests look
            // for a message's text with Contains without knowing which field holds it.
            string texto = caixa.Text;
            foreach (FieldInfo campo in caixa.GetType().GetFields(BindingFlags.Instance | BindingFlags.NonPublic))
                if (campo.FieldType == typeof(string))
                    texto += "|" + campo.GetValue(caixa);
            return texto;
        }

        public string Arquivo { get { return File.ReadAllText(Path.Combine(Pasta, "integrador_hubbancario.xml")); } }

        public void Dispose()
        {
            if (Form != null)
                Form.Dispose();
            // Leaves Pasta before deleting it, since the folder is still the current directory
            // until then.
            Directory.SetCurrentDirectory(anterior);
            Directory.Delete(Pasta, true);
        }

        /// <summary>
        /// Builds a filial with ambiente h and the endpoints pb, hb, pt and ht. extra is placed
        /// last inside the element, for example the certificado and senha elements.
        /// </summary>
        public static string Filial(string cnpj, string banco, string plugin, string extra = "")
        {
            return "<filial><cnpj>" + cnpj + "</cnpj><banco>" + banco + "</banco><plugin>" + plugin +
                "</plugin><ambiente>h</ambiente><endpointprodboleto>pb</endpointprodboleto><endpointhomoboleto>hb</endpointhomoboleto>" +
                "<endpointprodtoken>pt</endpointprodtoken><endpointhomotoken>ht</endpointhomotoken>" + extra + "</filial>";
        }

        public static string Parametros(params string[] filiais)
        {
            return "<?xml version=\"1.0\" encoding=\"utf-8\"?><parametros>" + string.Join("", filiais) + "</parametros>";
        }
    }
}
