/*
 * Tests drive the configuration form through the Janela helper: each test builds a parameters XML,
 * opens the form on it, clicks and types into controls by name, then checks control texts, the
 * messages shown and the rewritten file in Arquivo. Opening the form is what runs the code under
 * test, so Abre comes before any control lookup. Tests cover listing plugins, converting the
 * legacy layout, navigation, insert, duplicate refusal, edit and cancel, delete prompts, password
 * encryption, extra Complemento rows and field help with CNPJ key filtering.
 */
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace configurador.Tests
{
    public class MainFormTests
    {
        /// <summary>
        /// Shared fixture with two filial records: the first has plugin x, password abc and one
        /// Complemento row named agencia; the second has bank 341 and plugin itau, which the
        /// duplicate tests rely on.
        /// </summary>
        private static readonly string DoisRegistros = Janela.Parametros(
            Janela.Filial("11111111000111", "001", "x", "<senha>abc</senha><Complemento><Nome>agencia</Nome><Valor>0001</Valor></Complemento>"),
            Janela.Filial("22222222000122", "341", "itau"));

        [Fact]
        public void AbreMostraPrimeiroRegistroEListaPlugins()
        {
            using (Janela j = new Janela(DoisRegistros, "x", "itau").Abre())
            {
                // The plugins are passed as x, itau but the combo must list itau, x, so the list
                // order does not follow the argument order.
                Assert.Equal(new object[] { "itau", "x" }, j.C<ComboBox>("cbPlugin").Items.Cast<object>());
                Assert.Equal("11111111000111", j.Texto("tbCnpj"));
                Assert.Equal("001", j.Texto("tbNumeroBanco"));
                Assert.Equal("x", j.Texto("cbPlugin"));
                Assert.Equal("abc", j.Texto("tbSenha"));
                Assert.True(j.C<RadioButton>("rdbHomologacao").Checked);
                Assert.Equal("agencia", j.C<DataGridView>("dgvComplemento")[0, 0].Value);
            }
        }

        [Fact]
        public void ArquivoLegadoConvertidoERegravado()
        {
            // Legacy layout with banco and urls elements instead of filial. Bank 001 lists a
            // boleto url with ambiente 2 first. Bank 341 lists only a token url and an outra url,
            // so it has no boleto endpoint.
            string legado = "<?xml version=\"1.0\"?><parametros>" +
                "<banco><banco>001</banco><plugin>bb</plugin><urls>" +
                "<url><ambiente>2</ambiente><operacao>boleto</operacao><endpointhomo>hb</endpointhomo><endpointprod>pb</endpointprod></url>" +
                "<url><ambiente>1</ambiente><operacao>token</operacao><endpointhomo>ht</endpointhomo><endpointprod>pt</endpointprod></url>" +
                "</urls></banco>" +
                "<banco><banco>341</banco><plugin>itau</plugin><urls>" +
                "<url><ambiente>1</ambiente><operacao>token</operacao><endpointhomo>ht2</endpointhomo><endpointprod>pt2</endpointprod></url>" +
                "<url><ambiente>2</ambiente><operacao>outra</operacao><endpointhomo>x</endpointhomo><endpointprod>y</endpointprod></url>" +
                "</urls></banco></parametros>";
            using (Janela j = new Janela(legado).Abre())
            {
                Assert.Equal("001", j.Texto("tbNumeroBanco"));
                // The first bank's first url has ambiente 2 and the expected state is
                // homologation; the second bank's first url has ambiente 1 and the expected state
                // is production.
                Assert.True(j.C<RadioButton>("rdbHomologacao").Checked);
                Assert.Equal(new[] { "pb", "hb", "pt", "ht" },
                    new[] { j.Texto("tbUrlBoletoProd"), j.Texto("tbUrlBoletoHomo"), j.Texto("tbUrlTokenProd"), j.Texto("tbUrlTokenHomo") });
                j.Clica("btProximo");
                Assert.True(j.C<RadioButton>("rdbProducao").Checked);
                // Bank 341 has no boleto url, so both boleto fields are expected empty, and the
                // outra operation fills none of the four fields.
                Assert.Equal(new[] { "", "", "pt2", "ht2" },
                    new[] { j.Texto("tbUrlBoletoProd"), j.Texto("tbUrlBoletoHomo"), j.Texto("tbUrlTokenProd"), j.Texto("tbUrlTokenHomo") });
                // No save was clicked, so opening the form alone must have rewritten the file in
                // the filial layout.
                Assert.Contains("<filial>", j.Arquivo);
                Assert.DoesNotContain("<urls>", j.Arquivo);
            }
        }

        [Fact]
        public void NavegacaoParaNasPontas()
        {
            string xml = Janela.Parametros(Janela.Filial("1", "001", "x"), Janela.Filial("2", "002", "x"), Janela.Filial("3", "003", "x"));
            using (Janela j = new Janela(xml).Abre())
            {
                // With three records, Anterior on the first and Proximo on the last must stay put
                // rather than wrap around or fail.
                j.Clica("btAnterior");
                Assert.Equal("1", j.Texto("tbCnpj"));
                j.Clica("btProximo");
                Assert.Equal("2", j.Texto("tbCnpj"));
                j.Clica("btUltimo");
                Assert.Equal("3", j.Texto("tbCnpj"));
                j.Clica("btProximo");
                Assert.Equal("3", j.Texto("tbCnpj"));
                j.Clica("btAnterior");
                Assert.Equal("2", j.Texto("tbCnpj"));
                j.Clica("btPrimeiro");
                Assert.Equal("1", j.Texto("tbCnpj"));
            }
        }

        [Fact]
        public void IncluiNovoRegistro()
        {
            using (Janela j = new Janela(DoisRegistros, "x").Abre())
            {
                j.Clica("btInclui");
                j.Escreve("tbCnpj", "33333333000133");
                j.Escreve("tbNumeroBanco", "237");
                // This Janela was given only the plugin x, so the combo accepts x here.
                j.Escreve("cbPlugin", "x");
                j.Clica("btConfirma");
                Assert.Contains("Configuração incluída com sucesso!", j.Mensagens.Single());
                Assert.Contains("<cnpj>33333333000133</cnpj>", j.Arquivo);
                Assert.Equal("33333333000133", j.Texto("tbCnpj"));
            }
        }

        /// <summary>
        /// Case one repeats both CNPJ and bank of the first record and names that record's plugin,
        /// x. Case two leaves the CNPJ empty and repeats bank 341, so the message names plugin
        /// itau.
        /// </summary>
        [Theory]
        [InlineData("11111111000111", "001", "CNPJ já está configurado para hubbancario_x!")]
        [InlineData("", "341", "Banco já está configurado para hubbancario_itau!")]
        public void RegraDeDuplicidadeRecusa(string cnpj, string banco, string mensagem)
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                string antes = j.Arquivo;
                j.Clica("btInclui");
                j.Escreve("tbCnpj", cnpj);
                j.Escreve("tbNumeroBanco", banco);
                j.Clica("btConfirma");
                Assert.Contains(mensagem, j.Mensagens.Single());
                // A refused insert must leave the file byte for byte as it was before.
                Assert.Equal(antes, j.Arquivo);
            }
        }

        /// <summary>
        /// Duplicates are judged on the pair: the first record's CNPJ with the new bank 104 must be
        /// saved.
        /// </summary>
        [Fact]
        public void MesmoCnpjEmOutroBancoEhAceito()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                j.Clica("btInclui");
                j.Escreve("tbCnpj", "11111111000111");
                j.Escreve("tbNumeroBanco", "104");
                j.Clica("btConfirma");
                Assert.Contains("<banco>104</banco>", j.Arquivo);
            }
        }

        [Fact]
        public void AlteraSalvaECancelaDescarta()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                j.Clica("btAltera");
                j.Escreve("tbNumeroBanco", "999");
                j.Clica("btConfirma");
                Assert.Contains("Configuração alterada com sucesso!", j.Mensagens.Single());
                Assert.Contains("<banco>999</banco>", j.Arquivo);

                j.Clica("btAltera");
                j.Escreve("tbNumeroBanco", "555");
                j.Clica("btCancela");
                // Cancel must bring back the last saved value, 999, and write nothing.
                Assert.Equal("999", j.Texto("tbNumeroBanco"));
                Assert.DoesNotContain("555", j.Arquivo);
            }
        }

        [Fact]
        public void ExcluiPerguntaERegrava()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                // The DialogResult is the answer given to the delete prompt: No keeps the record,
                // Yes removes it, and the form then shows the first record.
                j.Clica("btExclui", DialogResult.No);
                Assert.Contains("22222222000122", j.Arquivo);
                j.Clica("btUltimo");
                j.Clica("btExclui", DialogResult.Yes);
                Assert.DoesNotContain("22222222000122", j.Arquivo);
                Assert.Equal("11111111000111", j.Texto("tbCnpj"));
            }
        }

        [Fact]
        public void ExcluirOPrimeiroMostraOPrimeiroRestante()
        {
            string xml = Janela.Parametros(Janela.Filial("1", "001", "x"), Janela.Filial("2", "002", "x"), Janela.Filial("3", "003", "x"));
            using (Janela j = new Janela(xml).Abre())
            {
                // Deleting the first of three must show record 2, the new first one.
                j.Clica("btExclui", DialogResult.Yes);
                Assert.Equal("2", j.Texto("tbCnpj"));
            }
        }

        [Fact]
        public void CriptografarGravaSenhaCifradaQueVoltaLegivel()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                j.Clica("btAltera");
                j.C<CheckBox>("cbCriptografar").Checked = true;
                j.Clica("btConfirma");
                // The flag is stored as s, and the plain password must be gone from the file while
                // the field still shows abc.
                Assert.Contains("<criptografia>s</criptografia>", j.Arquivo);
                Assert.DoesNotContain("<senha>abc</senha>", j.Arquivo);
                Assert.Equal("abc", j.Texto("tbSenha"));

                // A second save in the same session must not encrypt the password twice.
                j.Clica("btProximo");
                j.Clica("btAltera");
                j.Clica("btConfirma");
                j.Clica("btPrimeiro");
                Assert.Equal("abc", j.Texto("tbSenha"));
                // Disposing and reopening rebuilds the form from the saved file, so this checks
                // decryption and the flag on load, not only values held in memory.
                j.Form.Dispose();
                j.Abre();
                Assert.Equal("abc", j.Texto("tbSenha"));
                Assert.True(j.C<CheckBox>("cbCriptografar").Checked);
            }
        }

        [Fact]
        public void ComplementoGravadoEXExcluiLinhaSelecionada()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                j.Clica("btAltera");
                j.C<TabControl>("tabComplemento").SelectedTab = j.C<TabPage>("tabComple");
                DataGridView grade = j.C<DataGridView>("dgvComplemento");
                // The grid already holds agencia from the fixture, so it now has agencia, conta, a
                // row with no name, and carteira.
                grade.Rows.Add("conta", "123");
                grade.Rows.Add(null, "sem nome");
                grade.Rows.Add("carteira", "17");
                // The first delete acts on the current row, agencia, which must then be absent
                // from the file.
                grade.CurrentCell = grade[0, 0];
                j.Clica("btExcluirComp");
                // The current cell moves to the grid's last row. The expected reload further down
                // shows that carteira survives this second click and the row with no name is not
                // kept.
                grade.CurrentCell = grade[0, grade.RowCount - 1];
                j.Clica("btExcluirComp");
                j.Clica("btConfirma");
                Assert.Contains("<Nome>carteira</Nome>", j.Arquivo);
                Assert.DoesNotContain("agencia", j.Arquivo);
                // Going to another record and back reloads the same grid control from the saved
                // data.
                j.Clica("btProximo");
                j.Clica("btPrimeiro");
                // The range leaves out the grid's last row. The kept rows must be conta then
                // carteira, and grade[1, 1] is carteira's value, 17.
                Assert.Equal(new object[] { "conta", "carteira" }, Enumerable.Range(0, grade.RowCount - 1).Select(x => grade[0, x].Value));
                Assert.Equal("17", grade[1, 1].Value);
            }
        }

        [Fact]
        public void AjudaNoFocoCnpjSemSeparadoresEFechar()
        {
            using (Janela j = new Janela(DoisRegistros).Abre())
            {
                j.Clica("btInclui");
                j.C<TextBox>("tbSenha").Focus();
                // DoEvents processes the pending focus messages, so the handler that writes the
                // help text in lbMensagem has run before the check.
                Application.DoEvents();
                Assert.Equal("Digite a senha do certificado", j.Texto("lbMensagem"));
                j.C<TextBox>("tbCnpj").Focus();
                Application.DoEvents();
                Assert.Equal("Digite o CNPJ da empresa(somente números)", j.Texto("lbMensagem"));

                // OnKeyPress is protected on Control, so it is called by reflection to raise the
                // TextBox's KeyPress handlers with a chosen character.
                MethodInfo tecla = typeof(Control).GetMethod("OnKeyPress", BindingFlags.Instance | BindingFlags.NonPublic);
                foreach (char c in "./-5")
                {
                    KeyPressEventArgs e = new KeyPressEventArgs(c);
                    tecla.Invoke(j.C<TextBox>("tbCnpj"), new object[] { e });
                    // The separators ., / and - must be marked Handled, which rejects them, while
                    // the digit 5 must pass through.
                    Assert.Equal(c != '5', e.Handled);
                }

                j.Clica("btCancela");
                j.Clica("btFecha");
                // Closing may either dispose or just hide the form, and both count as closed.
                Assert.True(j.Form.IsDisposed || !j.Form.Visible);
            }
        }
    }
}
