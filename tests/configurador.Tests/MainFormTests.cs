using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace configurador.Tests
{
    public class MainFormTests
    {
        [Fact]
        public void AbreMostraPrimeiroRegistroEListaPlugins()
        {
            string xml = Janela.Parametros(
                Janela.Filial("11111111000111", "001", "x", "<senha>abc</senha><Complemento><Nome>agencia</Nome><Valor>0001</Valor></Complemento>"),
                Janela.Filial("22222222000122", "341", "itau"));
            using (Janela j = new Janela(xml, "x", "itau").Abre())
            {
                Assert.Equal(new object[] { "itau", "x" }, j.C<ComboBox>("cbPlugin").Items.Cast<object>());
                Assert.Equal("11111111000111", j.Texto("tbCnpj"));
                Assert.Equal("001", j.Texto("tbNumeroBanco"));
                Assert.Equal("x", j.Texto("cbPlugin"));
                Assert.Equal("abc", j.Texto("tbSenha"));
                Assert.True(j.C<RadioButton>("rdbHomologacao").Checked);
                Assert.Equal("agencia", j.C<DataGridView>("dgvComplemento")[0, 0].Value);
            }
        }
    }
}
