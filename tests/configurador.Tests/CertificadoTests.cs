/*
 * xUnit tests that drive MainForm through Janela to check how it handles a PFX certificate. They
 * check that a chosen file is copied under the CNPJ's name, that a file without the .pfx extension
 * is refused, and that the validity labels get their colour from the days left. A wrong password
 * and a missing file both get the same red message. The certificates are made during each test by
 * the openssl command, which must be found on the PATH.
 */
using System.Linq;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace configurador.Tests
{
    public class CertificadoTests
    {
        /// <summary>Makes, with openssl, a PFX protected by "segredo" that expires in dias days.</summary>
        private static string Certificado(string pasta, string nome, int dias)
        {
            string arquivo = Path.Combine(pasta, nome);
            // Writes an unencrypted key k.pem and the request r.csr into pasta under fixed names,
            // so a second call in the same folder overwrites them.
            Openssl("req -new -newkey rsa:2048 -nodes -keyout k.pem -out r.csr -subj /CN=Empresa", pasta);
            // Self-signs the request so that it is valid from now for dias days. With the -1 that
            // RegraDeCorDaValidade passes, the end date falls a day before now.
            Openssl("x509 -req -in r.csr -signkey k.pem -days " + dias + " -out c.pem", pasta);
            // segredo is the password the tests put in the senha element. The 3DES and SHA-1
            // options replace openssl's default PFX encryption and MAC.
            Openssl("pkcs12 -export -in c.pem -inkey k.pem -out \"" + arquivo + "\" -passout pass:segredo -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", pasta);
            return arquivo;
        }

        private static void Openssl(string argumentos, string pasta)
        {
            ProcessStartInfo info = new ProcessStartInfo("openssl", argumentos) { WorkingDirectory = pasta, UseShellExecute = false, RedirectStandardError = true };
            using (Process p = Process.Start(info))
            {
                // Standard error is read to its end before WaitForExit, so openssl cannot block on
                // a full pipe while the test waits for it to exit.
                p.StandardError.ReadToEnd();
                p.WaitForExit();
                Assert.Equal(0, p.ExitCode);
            }
        }

        [Fact]
        public void ProcuraCopiaPfxComoCnpj()
        {
            // The password is stored as plain text here, because this filial has no criptografia
            // element.
            using (Janela j = new Janela(Janela.Parametros(Janela.Filial("11111111000111", "001", "x", "<senha>segredo</senha>"))).Abre())
            {
                string origem = Directory.CreateDirectory(Path.Combine(j.Pasta, "origem")).FullName;
                string pfx = Certificado(origem, "meu.pfx", 40);
                // ofd is a private field, reached by reflection. Its FileName is set before
                // btProcura is clicked, and OK is the answer to anything that click opens.
                OpenFileDialog ofd = (OpenFileDialog)typeof(MainForm).GetField("ofd", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(j.Form);
                j.Clica("btAltera");
                ofd.FileName = pfx;
                j.Clica("btProcura", DialogResult.OK);
                // meu.pfx is copied into the working folder under the name 11111111000111.pfx, and
                // the text box shows only that file name, without its path.
                Assert.Equal("11111111000111.pfx", j.Texto("tbCertificado"));
                Assert.True(File.Exists(Path.Combine(j.Pasta, "11111111000111.pfx")));
                j.Clica("btConfirma");
                // 40 days left gives green, and lblCertificado shows the subject, which contains
                // the CN Empresa that Certificado set.
                Assert.StartsWith("Validade: ", j.Texto("lblValidade"));
                Assert.Equal(Color.Green, j.C<Label>("lblValidade").ForeColor);
                Assert.Contains("Empresa", j.Texto("lblCertificado"));
            }
        }

        [Fact]
        public void ProcuraRecusaArquivoSemPfx()
        {
            using (Janela j = new Janela(Janela.Parametros(Janela.Filial("11111111000111", "001", "x"))).Abre())
            {
                // The relative path lands in j.Pasta, because Janela made that folder the current
                // directory.
                File.WriteAllText("certificado.txt", "");
                OpenFileDialog ofd = (OpenFileDialog)typeof(MainForm).GetField("ofd", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(j.Form);
                j.Clica("btAltera");
                ofd.FileName = Path.Combine(j.Pasta, "certificado.txt");
                j.Clica("btProcura", DialogResult.OK);
                // Mensagens collects the text of each box that Clica closed, so Last() is the box
                // that btProcura opened.
                Assert.Contains("Arquivo selecionado não possui extensão .pfx!", j.Mensagens.Last());
                Assert.Equal("", j.Texto("tbCertificado"));
            }
        }

        [Theory]
        [InlineData(40, "Green")]
        [InlineData(5, "Orange")]
        [InlineData(-1, "Red")]
        public void RegraDeCorDaValidade(int dias, string cor)
        {
            // Abre is left until after the certificate exists, so the form finds c.pfx as it
            // loads. For example, 5 days left must turn both labels orange.
            using (Janela j = new Janela(Janela.Parametros(Janela.Filial("1", "001", "x", "<certificado>c.pfx</certificado><senha>segredo</senha>"))))
            {
                Certificado(j.Pasta, "c.pfx", dias);
                j.Abre();
                Assert.StartsWith("Validade: ", j.Texto("lblValidade"));
                Assert.Equal(Color.FromName(cor), j.C<Label>("lblValidade").ForeColor);
                Assert.Equal(Color.FromName(cor), j.C<Label>("lblCertificado").ForeColor);
            }
        }

        [Theory]
        [InlineData("c.pfx", "errada")]
        [InlineData("ausente.pfx", "segredo")]
        public void SenhaErradaOuArquivoAusenteEmVermelho(string arquivo, string senha)
        {
            // Certificado always writes c.pfx. The first case points at that file with the wrong
            // password, and the second at a file that does not exist; both must give the same red
            // text.
            using (Janela j = new Janela(Janela.Parametros(Janela.Filial("1", "001", "x", "<certificado>" + arquivo + "</certificado><senha>" + senha + "</senha>"))))
            {
                Certificado(j.Pasta, "c.pfx", 40);
                j.Abre();
                Assert.Equal("< certificado não encontrado ou senha inválida >", j.Texto("lblValidade"));
                Assert.Equal(Color.Red, j.C<Label>("lblValidade").ForeColor);
            }
        }
    }
}
