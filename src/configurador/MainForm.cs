/*
 * A Windows Forms editor for the per-bank settings stored in integrador_hubbancario.xml in the
 * working directory. The constructor loads that file through XmlSerializer. When the current
 * layout yields no records, it converts an older per-bank layout instead. It then decrypts the
 * passwords of records marked for it and copies the records into filiais. The index f selects the
 * shown record: MostraDados copies it into the controls and AtualizaDados copies the controls back
 * into it. Include and change switch the form into edit mode through ModoEdicao. Confirm and
 * delete rebuild the root object from filiais, encrypt the flagged passwords in the XML and
 * rewrite the whole file.
 */
#region Using directives
using System;
using System.Drawing;
using System.Collections;
using System.ComponentModel;
using System.Windows.Forms;
using System.Text;
using System.IO;
using System.Xml;
using System.Xml.XPath;
using System.Xml.Serialization;
#endregion

namespace configurador
{
    /// <summary>
    /// Configurador de plugin hubbancario
    /// </summary> 
    public class MainForm : System.Windows.Forms.Form
    {
        #region Variaveis
        /// <summary>
        /// Appended to the window title by the constructor, after the runtime version.
        /// </summary>
        private const string VERSAO = "v2.0 (04/01/2021)";
        /// <summary>
        /// Position in filiais of the record on screen. It is 0 for an empty list, which
        /// MostraDados treats as "nothing to show" because 0 &gt;= Count.
        /// </summary>
        int f;
        /// <summary>
        /// Root object written to and read from the XML file. Confirm and delete replace it with a
        /// fresh instance whose Items array is built from filiais.
        /// </summary>
        private integrador_hub.parametros prms;
        /// <summary>
        /// Working list of parametrosFilial records, in file order. Passwords held here are always
        /// plain text; encryption happens only in the XML text being saved.
        /// </summary>
        private ArrayList filiais;
        private System.Windows.Forms.GroupBox groupBox4;
        private System.Windows.Forms.GroupBox groupBox3;
        private System.Windows.Forms.RadioButton radioButton2;
        private System.Windows.Forms.RadioButton radioButton1;
        private System.Windows.Forms.GroupBox groupBox2;
        private System.Windows.Forms.Button btExcluirComp;
        private System.Windows.Forms.DataGridViewTextBoxColumn dataGridViewTextBoxColumn2;
        private System.Windows.Forms.DataGridViewTextBoxColumn dataGridViewTextBoxColumn1;
        private System.Windows.Forms.DataGridView dgvComplemento;
        private System.Windows.Forms.TabPage tabComple;
        private System.Windows.Forms.TabPage tabPage1;
        private System.Windows.Forms.Label label10;
        private System.Windows.Forms.TextBox tbUrlTokenProd;
        private System.Windows.Forms.Label label11;
        private System.Windows.Forms.TextBox tbUrlTokenHomo;
        private System.Windows.Forms.TextBox tbUrlBoletoProd;
        private System.Windows.Forms.TextBox tbUrlBoletoHomo;
        private System.Windows.Forms.Label label9;
        private System.Windows.Forms.Label label7;
        private System.Windows.Forms.TextBox tbNumeroBanco;
        private System.Windows.Forms.Label lblCertificado;
        private System.Windows.Forms.FolderBrowserDialog fbdDiretorio;
        private System.Windows.Forms.RadioButton rdbHomologacao;
        private System.Windows.Forms.RadioButton rdbProducao;
        private System.Windows.Forms.GroupBox gbxAmbiente;
        private System.Windows.Forms.Label lblValidade;
        private System.Windows.Forms.Label label6;
        private System.Windows.Forms.Button btUltimo;
        private System.Windows.Forms.Button btPrimeiro;
        private System.Windows.Forms.TabControl tabComplemento;
        private System.Windows.Forms.CheckBox cbCriptografar;
        private System.Windows.Forms.PictureBox pictureBox1;
        private System.Windows.Forms.OpenFileDialog ofdNfse;
        private System.Windows.Forms.OpenFileDialog ofdRps;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.OpenFileDialog ofd;
        private System.Windows.Forms.Button btConfirma;
        private System.Windows.Forms.Button btCancela;
        private System.Windows.Forms.Button btAltera;
        private System.Windows.Forms.Button btProximo;
        private System.Windows.Forms.Button btAnterior;
        private System.Windows.Forms.Button btInclui;
        private System.Windows.Forms.Button btExclui;
        private System.Windows.Forms.Button btFecha;
        private System.Windows.Forms.Label lbMensagem;
        private System.Windows.Forms.Button btProcura;
        private System.Windows.Forms.ComboBox cbPlugin;
        private System.Windows.Forms.TextBox tbCnpj;
        private System.Windows.Forms.TextBox tbCertificado;
        private System.Windows.Forms.TextBox tbSenha;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label label1;
        /// <summary>
        /// True between pressing Incluir and confirming or cancelling. It tells BtConfirmaClick to
        /// check for duplicates and to append a new record instead of overwriting the one at f.
        /// </summary>
        private bool inclui = false;
        /// <summary>
        /// Designer variable used to keep track of non-visual components.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        #endregion

        #region Main
        /// <summary>
        /// Main
        /// </summary> 
        [STAThread]
        public static void Main(string[] args)
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            // Runs the message loop until the form closes; all data loading happens inside the
            // MainForm constructor.
            Application.Run(new MainForm());
        }
        #endregion

        #region Construtores
        /// <summary>
        /// Construtor
        /// </summary> 
        public MainForm()
        {
            //
            // The InitializeComponent() call is required for Windows Forms designer support.
            //
            InitializeComponent();
            // Environment.Version.ToString() gives text such as "4.0.30319", so Substring(0, 3)
            // keeps "4.0" for the title.
            this.Text += " " + Environment.Version.ToString().Substring(0, 3) + " -   " + MainForm.VERSAO;
            this.ShowInTaskbar = true;
            // The relative pattern makes GetFiles return paths like ".\hubbancario_abc.dll";
            // sorting fixes the order in which plugin names appear in the combo box.
            string[] lsArquivos = Directory.GetFiles(@".", "hubbancario_*.dll");
            Array.Sort(lsArquivos);
            // Substring(14) drops the 2-character ".\" prefix plus the 12-character "hubbancario_"
            // prefix, and Replace removes ".dll", so ".\hubbancario_abc.dll" becomes "abc".
            foreach (string arquivo in lsArquivos)
                cbPlugin.Items.Add(arquivo.Substring(14).Replace(".dll",""));
            // Empty default that stays in place if reading the file fails, so prms is never null
            // after this line.
            this.prms = new integrador_hub.parametros();
            try
            {
                XmlDocument xml = new XmlDocument();
                xml.Load("integrador_hubbancario.xml");
                // The XmlDocument text is re-encoded as UTF-8 bytes into a memory stream for the
                // serializer; 512000 is only the starting capacity and the stream grows as needed.
                MemoryStream stream = new MemoryStream(512000);
                byte[] bytes = System.Text.Encoding.UTF8.GetBytes(xml.OuterXml);
                stream.Write(bytes, 0, bytes.Length);
                stream.Seek(0, SeekOrigin.Begin);
                XmlSerializer serializer = new XmlSerializer(typeof(integrador_hub.parametros));
                // Any failure here (missing file, malformed XML, a root that does not match the
                // type) is swallowed, leaving the empty instance from above.
                this.prms = (integrador_hub.parametros)serializer.Deserialize(stream);
            }
            catch { }
            this.filiais = new ArrayList();
            // Items is null when the file was missing, unreadable or held no filial entries in the
            // current layout; the conversion then tries to read the same file as the older
            // per-bank layout.
            if (this.prms == null || this.prms.Items == null)
                ConverteBancosFilial();
            if (this.prms != null && this.prms.Items != null)
                foreach (integrador_hub.parametrosFilial filial in this.prms.Items)
                {
                    // A criptografia value of "s" means the stored senha is encrypted. If
                    // decryption throws, the record keeps the stored text unchanged.
                    if (filial.criptografia != null && filial.criptografia.Equals("s"))
                    {
                        try
                        {
                            hubbancariocomum.Criptografia cripto = new hubbancariocomum.Criptografia();
                            filial.senha = cripto.Decrypt(filial.senha);
                        }
                        catch
                        {
                        }
                    }
                    filiais.Add(filial);
                }
            // Shows the first record; with an empty list, MostraDados clears the controls instead.
            this.f = 0;
            MostraDados();
            btProximo.Focus();
        }
        #endregion

        #region ConverteBancosFilial
        /// <summary>
        /// Reads integrador_hubbancario.xml as an integrador_bancos.parametros graph and builds one
        /// parametrosFilial per bank entry in prms.Items. It then writes the result back in the
        /// current layout, so the next start reads it directly. Any exception ends the conversion
        /// without a message.
        /// </summary>
        private void ConverteBancosFilial()
        {
            integrador_bancos.parametros prmsBanco = new integrador_bancos.parametros();
            try
            {
                XmlDocument xmlParamBanco = new XmlDocument();
                xmlParamBanco.Load("integrador_hubbancario.xml");
                MemoryStream stream = new MemoryStream(512000);
                byte[] bytes = System.Text.Encoding.UTF8.GetBytes(xmlParamBanco.OuterXml);
                stream.Write(bytes, 0, bytes.Length);
                stream.Seek(0, SeekOrigin.Begin);
                XmlSerializer serializer = new XmlSerializer(typeof(integrador_bancos.parametros));
                prmsBanco = (integrador_bancos.parametros)serializer.Deserialize(stream);
                if (prmsBanco != null && prmsBanco.Items.Length > 0)
                {
                    // One new record per old entry, keeping the same order and the bank number and
                    // plugin name.
                    prms.Items = new integrador_hub.parametrosFilial[prmsBanco.Items.Length];
                    for (int f = 0; f < prmsBanco.Items.Length; f++)
                    {
                        prms.Items[f] = new integrador_hub.parametrosFilial();
                        prms.Items[f].banco = prmsBanco.Items[f].banco;
                        prms.Items[f].plugin = prmsBanco.Items[f].plugin;
                        // Fields with no counterpart in the old layout start empty; the
                        // environment starts as production ("p") until a url entry says otherwise.
                        prms.Items[f].cnpj = "";
                        prms.Items[f].ambiente = "p";
                        prms.Items[f].endpointprodboleto = "";
                        prms.Items[f].endpointhomoboleto = "";
                        prms.Items[f].endpointprodtoken = "";
                        prms.Items[f].endpointhomotoken = "";
                        prms.Items[f].certificado = "";
                        prms.Items[f].senha = "";
                        if (prmsBanco.Items[f].urls != null)
                            for (int t = 0; t < prmsBanco.Items[f].urls.Length; t++)
                            {
                                // Each url entry overwrites the environment, so the last entry
                                // decides it. For example, a token entry with ambiente "1"
                                // followed by a boleto entry with "2" ends as "p".
                                if (prmsBanco.Items[f].urls[t].ambiente == "1") prms.Items[f].ambiente = "h"; else prms.Items[f].ambiente = "p";
                                // Only the operations "token" and "boleto" are mapped; entries
                                // with any other operation still set the environment but carry no
                                // endpoints across.
                                if (prmsBanco.Items[f].urls[t].operacao == "token")
                                {
                                    prms.Items[f].endpointhomotoken = prmsBanco.Items[f].urls[t].endpointhomo;
                                    prms.Items[f].endpointprodtoken = prmsBanco.Items[f].urls[t].endpointprod;
                                }
                                else if (prmsBanco.Items[f].urls[t].operacao == "boleto")
                                {
                                    prms.Items[f].endpointhomoboleto = prmsBanco.Items[f].urls[t].endpointhomo;
                                    prms.Items[f].endpointprodboleto = prmsBanco.Items[f].urls[t].endpointprod;
                                }
                            }
                    }
                    stream = new MemoryStream(512000);
                    XmlSerializer serialize = new XmlSerializer(typeof(integrador_hub.parametros));
                    serialize.Serialize(stream, prms);
                    stream.Seek(0, SeekOrigin.Begin);
                    bytes = new byte[stream.Length];
                    stream.Read(bytes, 0, (int)stream.Length);
                    string xmlString = System.Text.Encoding.UTF8.GetString(bytes);
                    xmlParamBanco.LoadXml(xmlString);
                    // Overwrites the source file with the converted data; passwords are written as
                    // they are, with no criptografia flag set.
                    xmlParamBanco.Save("integrador_hubbancario.xml");
                }
            }
            catch { }
        }
        #endregion

        #region AtualizaDados
        /// <summary>
        /// Copies every edit control into the record at position f. It walks the ArrayList with its
        /// own counter and stops at that position. The environment is stored as "h" or "p" and the
        /// encrypt flag as "s" or "n". If f is past the end of the list, nothing is changed.
        /// </summary>
        private void AtualizaDados()
        {
            int i = 0;
            foreach (integrador_hub.parametrosFilial filial in filiais)
            {
                if (i == f)
                {
                    // All text values are trimmed before storing, so leading or trailing spaces
                    // never reach the file.
                    filial.cnpj = tbCnpj.Text.Trim();
                    filial.banco = tbNumeroBanco.Text.Trim();
                    filial.plugin = cbPlugin.Text.Trim();
                    filial.certificado = tbCertificado.Text.Trim();
                    filial.senha = tbSenha.Text.Trim();
                    filial.ambiente = rdbHomologacao.Checked ? "h" : "p";
                    filial.endpointprodboleto = tbUrlBoletoProd.Text.Trim();
                    filial.endpointhomoboleto = tbUrlBoletoHomo.Text.Trim();
                    filial.endpointprodtoken = tbUrlTokenProd.Text.Trim();
                    filial.endpointhomotoken = tbUrlTokenHomo.Text.Trim();
                    filial.criptografia = cbCriptografar.Checked ? "s" : "n";
                    // Counts the grid rows that have a non-null Nome, skipping the new-row
                    // placeholder. It then copies those rows in order, wherever they stand in the
                    // grid: row r skips the rows without a Nome.
                    int compQtd = 0;
                    for (int x = 0; x < dgvComplemento.RowCount; x++)
                        if (!dgvComplemento.Rows[x].IsNewRow)
                            if (dgvComplemento[0, x].Value != null)
                                compQtd++;
                    // The complement array is replaced, not merged, so rows removed from the grid
                    // disappear from the record.
                    filial.Complemento = new integrador_hub.parametrosFilialComplemento[compQtd];
                    // Example: rows with Nome "a", null and "b" give compQtd 2. For x 0, r 0 is
                    // taken; for x 1, r starts at 1, skips the null row and lands on 2.
                    for (int x = 0, r = 0; x < compQtd; x++, r++)
                    {
                        while (dgvComplemento[0, r].Value == null) r++;
                        filial.Complemento[x] = new integrador_hub.parametrosFilialComplemento();
                        filial.Complemento[x].Nome = dgvComplemento[0, r].Value.ToString();
                        // A row with a Nome but no Valor is saved with an empty Valor.
                        filial.Complemento[x].Valor = dgvComplemento[1, r].Value != null ? dgvComplemento[1, r].Value.ToString() : "";
                    }
                    // Only one record can sit at position f, so the walk stops once it is updated.
                    break;
                }
                ++i;
            }
        }
        #endregion

        #region ModoEdicao
        /// <summary>
        /// Switches between edit mode and browse mode with a single flag. In edit mode the data
        /// controls and the Confirmar/Cancelar buttons are on; in browse mode the navigation,
        /// Incluir, Alterar, Excluir and Fechar buttons are on instead. Both sets are never active
        /// at once.
        /// </summary>
        private void ModoEdicao(bool habilita)
        {
            tbCnpj.Enabled = habilita;
            cbPlugin.Enabled = habilita;
            gbxAmbiente.Enabled = habilita;
            tbUrlBoletoProd.Enabled = habilita;
            tbUrlBoletoHomo.Enabled = habilita;
            tbUrlTokenProd.Enabled = habilita;
            tbUrlTokenHomo.Enabled = habilita;
            btProcura.Enabled = habilita;
            tbNumeroBanco.Enabled = habilita;
            tbSenha.Enabled = habilita;
            tbCertificado.Enabled = habilita;
            btConfirma.Visible = habilita;
            btCancela.Visible = habilita;
            btProximo.Enabled = !habilita;
            btAnterior.Enabled = !habilita;
            btPrimeiro.Enabled = !habilita;
            btUltimo.Enabled = !habilita;
            btInclui.Enabled = !habilita;
            btExclui.Enabled = !habilita;
            btAltera.Enabled = !habilita;
            btFecha.Enabled = !habilita;
            cbCriptografar.Enabled = habilita;
            dgvComplemento.Enabled = habilita;
            btExcluirComp.Enabled = habilita;
        }
        #endregion

        #region MostraVersaoPlugin
        private void MostraVersaoPlugin()
        {
        }
        #endregion
        #region MostraValidadeCertificado
        /// <summary>
        /// Shows the certificate's expiry date and subject under the certificate box. The
        /// certificate is loaded from the typed file name, password and CNPJ. Colour encodes the
        /// time left: green for 20 days or more, orange for 1 to 19 days, red for today or past.
        /// For example, 10 days left gives orange, and expiry today gives Days 0 and so red.
        /// </summary>
        private void MostraValidadeCertificado()
        {
            lblValidade.Visible = false;
            lblCertificado.Text = "";
            // An empty file name hides the expiry label and skips loading, so new or blank records
            // show no warning.
            if (tbCertificado.Text.Trim() != "")
            {
                lblValidade.Visible = true;
                try
                {
                    System.Security.Cryptography.X509Certificates.X509Certificate2 certificado = hubbancariocomum.AssinadorXml.CarregaCertificado(tbCnpj.Text, tbSenha.Text, tbCertificado.Text);
                    string dataValidade = certificado.GetExpirationDateString();
                    lblValidade.Text = "Validade: " + dataValidade;
                    DateTime data = new DateTime();
                    // If the expiry text does not parse as a date, the label keeps its previous
                    // colour, and the subject line copies that colour.
                    if (DateTime.TryParse(dataValidade, out data))
                    {
                        TimeSpan totaldias = data.Subtract(DateTime.Today);
                        lblValidade.ForeColor = System.Drawing.Color.Green;
                        if (totaldias.Days > 0)
                        {
                            if (totaldias.Days < 20)
                            {
                                lblValidade.ForeColor = System.Drawing.Color.Orange;
                            }
                        }
                        else
                        {
                            lblValidade.ForeColor = System.Drawing.Color.Red;
                        }
                    }
                    lblCertificado.Text = certificado.GetName();
                    lblCertificado.ForeColor = lblValidade.ForeColor;
                }
                catch
                {
                    lblValidade.Text = "< certificado não encontrado ou senha inválida >";
                    lblValidade.ForeColor = System.Drawing.Color.Red;
                }
            }
        }
        #endregion
        #region VerificaModelos
        private void VerificaModelos()
        {
        }
        #endregion

        #region Limpa
        /// <summary>
        /// Resets every edit control to its blank state before an include. Homologation is the
        /// default environment and encryption is off. The complement grid is emptied.
        /// </summary>
        private void Limpa()
        {
            tbCnpj.Text = "";
            cbPlugin.Text = "";
            tbNumeroBanco.Text = "";
            rdbHomologacao.Checked = true;
            tbUrlTokenProd.Text = "";
            tbUrlTokenHomo.Text = "";
            tbUrlBoletoProd.Text = "";
            tbUrlBoletoHomo.Text = "";
            tbCertificado.Text = "";
            tbSenha.Text = "";
            cbCriptografar.Checked = false;
            lblValidade.Visible = false;
            lblCertificado.Text = "";
            dgvComplemento.Rows.Clear();
            VerificaModelos();
        }
        #endregion

        #region Posiciona
        /// <summary>
        /// Returns the record at position f by walking the list, or null when f is outside it.
        /// </summary>
        private integrador_hub.parametrosFilial Posiciona()
        {
            int i = 0;
            foreach (integrador_hub.parametrosFilial filial in this.filiais)
            {
                if (i == this.f) return filial;
                ++i;
            }
            return null;
        }
        #endregion

        #region MostraDados
        /// <summary>
        /// Shows the record at position f; this overload always passes an empty CNPJ.
        /// </summary>
        private void MostraDados()
        {
            MostraDados("");
        }
        private void MostraDados(string psCnpj)
        {
            // Past the end of the list (including an empty list with f 0), the form is cleared
            // instead of filled.
            if (f >= this.filiais.Count)
            {
                this.Limpa();
                return;
            }
            integrador_hub.parametrosFilial filial = null;
            if (psCnpj == "")
                filial = Posiciona();
            tbCnpj.Text = filial.cnpj;
            cbPlugin.Text = filial.plugin;
            // Only "h" selects homologation; any other stored environment shows as production.
            rdbHomologacao.Checked = filial.ambiente.Equals("h");
            rdbProducao.Checked = !rdbHomologacao.Checked;
            tbUrlBoletoProd.Text = filial.endpointprodboleto;
            tbUrlBoletoHomo.Text = filial.endpointhomoboleto;
            tbUrlTokenProd.Text = filial.endpointprodtoken;
            tbUrlTokenHomo.Text = filial.endpointhomotoken;
            tbCertificado.Text = filial.certificado;
            tbSenha.Text = filial.senha;
            tbNumeroBanco.Text = filial.banco;
            // A missing flag shows as not encrypted.
            if (filial.criptografia != null)
                cbCriptografar.Checked = filial.criptografia.Equals("s");
            else
                cbCriptografar.Checked = false;
            // Clears the grid before filling it so rows from the previously shown record never
            // remain.
            dgvComplemento.Rows.Clear();
            if (filial.Complemento != null)
            {
                // The buffer is reused for every row: slots 0 and 1 receive Nome and Valor and
                // become the two grid cells of each added row.
                object[] lDados = new object[filial.Complemento.Length * 2];
                for (int i = 0; i < filial.Complemento.Length; i++)
                {
                    lDados[0] = filial.Complemento[i].Nome;
                    lDados[1] = filial.Complemento[i].Valor;
                    dgvComplemento.Rows.Add(lDados);
                }
            }
            // Refreshes the certificate labels after the text boxes are set, because the check
            // reads CNPJ, password and file name from those boxes.
            MostraValidadeCertificado();
            MostraVersaoPlugin();
            VerificaModelos();
        }
        #endregion

        #region TbCnpjEnter
        /// <summary>
        /// The Enter handlers below only place a hint for the focused field in lbMensagem; they
        /// change no data.
        /// </summary>
        private void TbCnpjEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite o CNPJ da empresa(somente números)";
        }
        #endregion

        #region CbPluginEnter
        private void CbPluginEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Selecione o plugin para comunicação com a prefeitura";
        }
        #endregion

        #region TbHomologacaoEnter
        private void TbHomologacaoEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite o endereço do web service de homologação";
        }
        #endregion

        #region TbProducaoEnter
        private void TbProducaoEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite o endereço do web service de produção";
        }
        #endregion

        #region TbCertificadoEnter
        private void TbCertificadoEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite o nome do arquivo do certificado - Dica: utiliza o botão Procura";
        }
        #endregion

        #region BtProcuraEnter
        private void BtProcuraEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Selecione o arquivo(pfx) com o certificado";
        }
        #endregion

        #region TbSenhaEnter
        private void TbSenhaEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite a senha do certificado";
        }
        #endregion

        #region TbTentativasEnter
        private void TbTentativasEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Número de tentativas para consulta automática do lote";
        }
        #endregion

        #region TbIntervaloEnter
        private void TbIntervaloEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Intervalo entre as tentativas de consulta";
        }
        #endregion

        #region BEventos
        #region BtFechaClick
        /// <summary>
        /// Both branches close the form; closing does not save, so unconfirmed edits are lost.
        /// </summary>
        private void BtFechaClick(object sender, System.EventArgs e)
        {
            if (filiais.Count == 0)
            {
                this.Close();
            }
            else
                this.Close();
        }
        #endregion

        #region BtIncluiClick
        /// <summary>
        /// Starts an include. The new record is not added to filiais here but only in
        /// BtConfirmaClick, so cancelling leaves the list unchanged.
        /// </summary>
        private void BtIncluiClick(object sender, System.EventArgs e)
        {
            this.inclui = true;
            this.Limpa();
            this.ModoEdicao(true);
            this.tbCnpj.Focus();
        }
        #endregion

        #region BtProximoClick
        /// <summary>
        /// Moves forward one record; it does nothing on the last record or on an empty list.
        /// </summary>
        private void BtProximoClick(object sender, System.EventArgs e)
        {
            if (this.f < this.filiais.Count - 1)
            {
                this.f++;
                this.MostraDados();
            }
        }
        #endregion

        #region BtUltimoClick
        /// <summary>
        /// Jumps to the last record; it does nothing when already there.
        /// </summary>
        private void BtUltimoClick(object sender, System.EventArgs e)
        {
            if (this.f < this.filiais.Count - 1)
            {
                this.f = this.filiais.Count - 1;
                this.MostraDados();
            }
        }
        #endregion

        #region BtAnteriorClick
        /// <summary>
        /// Moves back one record; it does nothing on the first record.
        /// </summary>
        private void BtAnteriorClick(object sender, System.EventArgs e)
        {
            if (this.f == 0) return;
            this.f--;
            this.MostraDados();
            cbPlugin.Focus();
        }
        #endregion

        #region BtPrimeiroClick
        /// <summary>
        /// Jumps to the first record; it does nothing when already there.
        /// </summary>
        private void BtPrimeiroClick(object sender, System.EventArgs e)
        {
            if (this.f == 0) return;
            this.f = 0;
            this.MostraDados();
            cbPlugin.Focus();
        }
        #endregion

        #region BtConfirmaClick
        /// <summary>
        /// Saves the current edit. For an include, it first rejects duplicates and then appends an
        /// empty record and points f at it. AtualizaDados fills the record at f from the controls.
        /// All records are then written to the file. A rejected duplicate returns before the save;
        /// the finally block still restores the cursor.
        /// </summary>
        private void BtConfirmaClick(object sender, System.EventArgs e)
        {
            // Captured before inclui is reset below, so the final message can still tell an
            // include from a change.
            bool incluido = this.inclui;
            try
            {
                this.Cursor = Cursors.WaitCursor;
                if (this.inclui)
                {
                    foreach (integrador_hub.parametrosFilial filial in this.filiais)
                    {
                        // With a CNPJ entered, a duplicate needs the same CNPJ and the same bank.
                        // Without one, any record with the same bank counts. For example, with a
                        // record for CNPJ 1 and bank 001, a new entry with an empty CNPJ and bank
                        // 001 is rejected, while one with CNPJ 2 and bank 001 is accepted.
                        if (tbCnpj.Text.Trim() != "")
                        {
                            if (filial.cnpj.Trim() == tbCnpj.Text.Trim() && filial.banco.Trim() == tbNumeroBanco.Text.Trim())
                            {
                                MessageBox.Show("CNPJ já está configurado para hubbancario_" + filial.plugin + "!");
                                return;
                            }
                        }
                        else
                        {
                            if (filial.banco.Trim() == tbNumeroBanco.Text.Trim())
                            {
                                MessageBox.Show("Banco já está configurado para hubbancario_" + filial.plugin + "!");
                                return;
                            }
                        }
                    }
                    // Set to the old Count before the Add, so f indexes the record being appended
                    // and AtualizaDados writes into it.
                    this.f = this.filiais.Count;
                    integrador_hub.parametrosFilial filialn = new integrador_hub.parametrosFilial();
                    this.filiais.Add(filialn);
                    this.inclui = false;
                }

                // Must run before the list is copied into prms, or the file would miss the edits
                // just made.
                this.AtualizaDados();
                MostraValidadeCertificado();
                this.ModoEdicao(false);
                this.prms = new integrador_hub.parametros();
                this.prms.Items = new integrador_hub.parametrosFilial[this.filiais.Count];
                int cont = 0;
                foreach (integrador_hub.parametrosFilial filial in this.filiais)
                    this.prms.Items[cont++] = filial;
                // Serializes to memory, reloads the text into an XmlDocument, encrypts there the
                // passwords of records marked "s" (filiais keeps them plain) and saves that
                // document over integrador_hubbancario.xml. The whole file is rewritten on every
                // confirm.
                MemoryStream stream = new MemoryStream(512000);
                XmlSerializer serializer = new XmlSerializer(typeof(integrador_hub.parametros));
                serializer.Serialize(stream, this.prms);
                stream.Seek(0, SeekOrigin.Begin);
                byte[] bytes = new byte[stream.Length];
                stream.Read(bytes, 0, (int)stream.Length);
                string xmlString = System.Text.Encoding.UTF8.GetString(bytes);
                XmlDocument xml = new XmlDocument();
                xml.LoadXml(xmlString);
                // The XPath relies on the serializer naming the root "parametros" and each record
                // "filial". A senha is encrypted only when its sibling criptografia element is
                // exactly "s".
                foreach (XmlNode senha in xml.SelectNodes("/parametros/filial[criptografia='s']/senha"))
                    senha.InnerText = new hubbancariocomum.Criptografia().Encrypt(senha.InnerText);
                xml.Save("integrador_hubbancario.xml");
            }
            finally
            {
                this.Cursor = Cursors.Default;
            }
            if (incluido)
            {
                MessageBox.Show("Configuração incluída com sucesso!");
            }
            else
            {
                MessageBox.Show("Configuração alterada com sucesso!");
            }
        }
        #endregion

        #region BtCancelaClick
        /// <summary>
        /// Discards the edits by redisplaying the record at f from filiais. In include mode nothing
        /// had been added, so the record shown before Incluir returns.
        /// </summary>
        private void BtCancelaClick(object sender, System.EventArgs e)
        {
            this.inclui = false;
            this.MostraDados();
            this.ModoEdicao(false);
        }
        #endregion

        #region BtAlteraClick
        /// <summary>
        /// Copies the displayed values into the record at f before unlocking the controls; the
        /// record itself is only saved by BtConfirmaClick.
        /// </summary>
        private void BtAlteraClick(object sender, System.EventArgs e)
        {
            this.AtualizaDados();
            this.ModoEdicao(true);
            this.cbPlugin.Focus();

        }
        #endregion

        #region BtExcluiClick
        /// <summary>
        /// Deletes the record at f after a Yes answer and rewrites the file without it. f moves
        /// back one unless it is 0. With 3 records and f 2, f becomes 1, the new last record. With
        /// f 0, the record that was second is shown. An empty list clears the form.
        /// </summary>
        private void BtExcluiClick(object sender, System.EventArgs e)
        {
            DialogResult result = MessageBox.Show("Deseja realmente excluir este registro?", "Configurador", MessageBoxButtons.YesNo);
            if (result == DialogResult.No)
            {
                return;
            }
            integrador_hub.parametrosFilial filial = this.Posiciona();
            this.filiais.Remove(filial);
            if (this.f > 0)
                this.f--;
            MessageBox.Show("Configuração excluída");
            this.MostraDados();
            // The file is rebuilt from the remaining records, using the same
            // serialize-then-encrypt steps as confirm.
            this.prms = new integrador_hub.parametros();
            this.prms.Items = new integrador_hub.parametrosFilial[filiais.Count];
            int cont = 0;
            foreach (integrador_hub.parametrosFilial filialt in this.filiais)
                this.prms.Items[cont++] = filialt;
            MemoryStream stream = new MemoryStream(512000);
            XmlSerializer serializer = new XmlSerializer(typeof(integrador_hub.parametros));
            serializer.Serialize(stream, this.prms);
            stream.Seek(0, SeekOrigin.Begin);
            byte[] bytes = new byte[stream.Length];
            stream.Read(bytes, 0, (int)stream.Length);
            string xmlString = System.Text.Encoding.UTF8.GetString(bytes);
            XmlDocument xml = new XmlDocument();
            xml.LoadXml(xmlString);
            foreach (XmlNode senha in xml.SelectNodes("/parametros/filial[criptografia='s']/senha"))
                senha.InnerText = new hubbancariocomum.Criptografia().Encrypt(senha.InnerText);
            xml.Save("integrador_hubbancario.xml");
        }
        #endregion

        #region BtProcuraClick
        /// <summary>
        /// Copies the chosen certificate into the working directory as the CNPJ followed by ".pfx",
        /// overwriting any file of that name. The field then holds that relative name; for example,
        /// CNPJ 123 gives "123.pfx". A failed copy is ignored and the field keeps its old value.
        /// </summary>
        private void BtProcuraClick(object sender, System.EventArgs e)
        {
            // The file dialog can change the process's current directory, and later relative paths
            // (the XML file, the copied certificate) depend on it, so it is saved and restored.
            string diretorio = Directory.GetCurrentDirectory();
            this.ofd.ShowDialog();
            Directory.SetCurrentDirectory(diretorio);
            // The check is a substring test on the full path, not a test on the extension alone.
            if (!this.ofd.FileName.Contains(".pfx"))
            {
                MessageBox.Show("Arquivo selecionado não possui extensão .pfx!");
            }
            else
            {
                try
                {
                    File.Copy(this.ofd.FileName, tbCnpj.Text.Trim() + ".pfx", true);
                    tbCertificado.Text = tbCnpj.Text.Trim() + ".pfx";
                }
                catch { }
            }
        }
        #endregion

        #region TbSerialEnter
        private void TbSerialEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Digite o número serial do certificado. Dica: utiliza o botão Procura";
        }
        #endregion

        #region CbPluginSelectedIndexChanged
        private void CbPluginSelectedIndexChanged(object sender, System.EventArgs e)
        {
        }
        #endregion

        #region BtVariaveisClick
        private void BtVariaveisClick(object sender, System.EventArgs e)
        {
        }
        #endregion

        #region BtProcuraRpsClick
        private void BtProcuraRpsClick(object sender, System.EventArgs e)
        {
        }
        #endregion

        #region BtProcuraNfseClick
        private void BtProcuraNfseClick(object sender, System.EventArgs e)
        {
        }
        #endregion

        #region BtVariaveisEnter
        private void BtVariaveisEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Cique para ver as variáveis de formatação de impressão";
        }
        #endregion

        #region BtProcuraRpsEnter
        private void BtProcuraRpsEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Selecione o arquivo(rtf) com a formatação da RPS";
        }
        #endregion

        #region BtProcuraNfseEnter
        private void BtProcuraNfseEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Selecione o arquivo(rtf) com a formatação da NFSe";
        }
        #endregion


        #region TbCnpjKeyPress
        /// <summary>
        /// Swallows '.', '-' and '/' so a CNPJ typed with punctuation is stored as digits; for
        /// example, typing "12.345-6" leaves "123456". Every other key passes through.
        /// </summary>
        private void TbCnpjKeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
            if (".-/".IndexOf(e.KeyChar) >= 0)
            {
                e.Handled = true;
            }
            else e.Handled = false;
        }
        #endregion

        #region CbCriptografarEnter
        private void CbCriptografarEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Marque essa opção para armazenar a senha criptografada";
        }
        #endregion

        #region CbGerarRTFEnter
        private void CbGerarRTFEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Marque essa opção para gerar um RTF no envio do RPS";
        }
        #endregion


        #region TbIntervaloTextChanged
        private void TbIntervaloTextChanged(object sender, System.EventArgs e)
        {
        }
        #endregion

        #region RtbChaveEnter
        private void RtbChaveEnter(object sender, System.EventArgs e)
        {
            this.lbMensagem.Text = "Chave de acesso (hash fornecido pela prefeitura)";
        }
        #endregion

        #region BtProcuraDirXmlConsClick
        private void BtProcuraDirXmlConsClick(object sender, System.EventArgs e)
        {
            // Opens the folder browser at the application's folder; the chosen folder is left in
            // fbdDiretorio.SelectedPath.
            this.fbdDiretorio.SelectedPath = Application.StartupPath;
            if (this.fbdDiretorio.ShowDialog() == DialogResult.OK)
            {
            }
        }
        #endregion

        #region BtProcuraDirXmlCancClick
        private void BtProcuraDirXmlCancClick(object sender, System.EventArgs e)
        {
            // Same folder browser setup as the handler above, starting at the application's
            // folder.
            this.fbdDiretorio.SelectedPath = Application.StartupPath;
            if (this.fbdDiretorio.ShowDialog() == DialogResult.OK)
            {
            }
        }
        #endregion

        #region BtPesquisaCnpjClick
        private void BtPesquisaCnpjClick(object sender, System.EventArgs e)
        {

        }
        #endregion

        #region TbCnpjPesqKeyPress
        private void TbCnpjPesqKeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
        }
        #endregion
        #endregion

        #region Label4Click
        private void Label4Click(object sender, System.EventArgs e)
        {
        }
        #endregion


        #region Label3Click
        void Label3Click(object sender, EventArgs e)
        {
        }
        #endregion

        #region Label8Click
        void Label8Click(object sender, EventArgs e)
        {
        }
        #endregion

        #region TabPage1Click
        private void TabPage1Click(object sender, EventArgs e)
        {

        }
        #endregion

        #region TbUrlBoletoProdTextChanged
        private void TbUrlBoletoProdTextChanged(object sender, EventArgs e)
		{
			
		}
        #endregion

        #region Label7Click
        private void Label7Click(object sender, EventArgs e)
        {

        }
        #endregion

        #region Dispose
        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // Disposes the designer's component container only on an explicit Dispose, not during
            // finalization; the base class then releases the form's own resources.
            if (disposing)
            {
                if (components != null)
                {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }
        #endregion

        #region Windows Forms Designer generated code
        /// <summary>
        /// This method is required for Windows Forms designer support.
        /// Do not change the method contents inside the source code editor. The Forms designer might
        /// not be able to load this method if it was changed manually.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            this.label1 = new System.Windows.Forms.Label();
            this.tbCnpj = new System.Windows.Forms.TextBox();
            this.label2 = new System.Windows.Forms.Label();
            this.btProximo = new System.Windows.Forms.Button();
            this.btAnterior = new System.Windows.Forms.Button();
            this.btInclui = new System.Windows.Forms.Button();
            this.btExclui = new System.Windows.Forms.Button();
            this.cbPlugin = new System.Windows.Forms.ComboBox();
            this.btAltera = new System.Windows.Forms.Button();
            this.btCancela = new System.Windows.Forms.Button();
            this.btConfirma = new System.Windows.Forms.Button();
            this.ofd = new System.Windows.Forms.OpenFileDialog();
            this.btFecha = new System.Windows.Forms.Button();
            this.ofdRps = new System.Windows.Forms.OpenFileDialog();
            this.ofdNfse = new System.Windows.Forms.OpenFileDialog();
            this.pictureBox1 = new System.Windows.Forms.PictureBox();
            this.lbMensagem = new System.Windows.Forms.Label();
            this.btPrimeiro = new System.Windows.Forms.Button();
            this.btUltimo = new System.Windows.Forms.Button();
            this.fbdDiretorio = new System.Windows.Forms.FolderBrowserDialog();
            this.tabPage1 = new System.Windows.Forms.TabPage();
            this.groupBox3 = new System.Windows.Forms.GroupBox();
            this.tbUrlBoletoHomo = new System.Windows.Forms.TextBox();
            this.tbUrlBoletoProd = new System.Windows.Forms.TextBox();
            this.label7 = new System.Windows.Forms.Label();
            this.label6 = new System.Windows.Forms.Label();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.lblCertificado = new System.Windows.Forms.Label();
            this.lblValidade = new System.Windows.Forms.Label();
            this.tbSenha = new System.Windows.Forms.TextBox();
            this.label9 = new System.Windows.Forms.Label();
            this.cbCriptografar = new System.Windows.Forms.CheckBox();
            this.tbCertificado = new System.Windows.Forms.TextBox();
            this.label5 = new System.Windows.Forms.Label();
            this.btProcura = new System.Windows.Forms.Button();
            this.gbxAmbiente = new System.Windows.Forms.GroupBox();
            this.groupBox2 = new System.Windows.Forms.GroupBox();
            this.radioButton1 = new System.Windows.Forms.RadioButton();
            this.radioButton2 = new System.Windows.Forms.RadioButton();
            this.rdbProducao = new System.Windows.Forms.RadioButton();
            this.rdbHomologacao = new System.Windows.Forms.RadioButton();
            this.tabComplemento = new System.Windows.Forms.TabControl();
            this.tabComple = new System.Windows.Forms.TabPage();
            this.btExcluirComp = new System.Windows.Forms.Button();
            this.dgvComplemento = new System.Windows.Forms.DataGridView();
            this.dataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.dataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.label4 = new System.Windows.Forms.Label();
            this.tbNumeroBanco = new System.Windows.Forms.TextBox();
            this.groupBox4 = new System.Windows.Forms.GroupBox();
            this.tbUrlTokenHomo = new System.Windows.Forms.TextBox();
            this.label11 = new System.Windows.Forms.Label();
            this.tbUrlTokenProd = new System.Windows.Forms.TextBox();
            this.label10 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.pictureBox1)).BeginInit();
            this.tabPage1.SuspendLayout();
            this.groupBox3.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.gbxAmbiente.SuspendLayout();
            this.groupBox2.SuspendLayout();
            this.tabComplemento.SuspendLayout();
            this.tabComple.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvComplemento)).BeginInit();
            this.groupBox4.SuspendLayout();
            this.SuspendLayout();
            // 
            // label1
            // 
            this.label1.Location = new System.Drawing.Point(4, 9);
            this.label1.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(100, 19);
            this.label1.TabIndex = 0;
            this.label1.Text = "CNPJ";
            this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // tbCnpj
            // 
            this.tbCnpj.Enabled = false;
            this.tbCnpj.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbCnpj.Location = new System.Drawing.Point(108, 8);
            this.tbCnpj.Margin = new System.Windows.Forms.Padding(2);
            this.tbCnpj.MaxLength = 14;
            this.tbCnpj.Name = "tbCnpj";
            this.tbCnpj.Size = new System.Drawing.Size(105, 20);
            this.tbCnpj.TabIndex = 1;
            this.tbCnpj.Enter += new System.EventHandler(this.TbCnpjEnter);
            this.tbCnpj.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TbCnpjKeyPress);
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(4, 65);
            this.label2.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(100, 19);
            this.label2.TabIndex = 4;
            this.label2.Text = "Plugin";
            this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // btProximo
            // 
            this.btProximo.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btProximo.Location = new System.Drawing.Point(642, 5);
            this.btProximo.Margin = new System.Windows.Forms.Padding(2);
            this.btProximo.Name = "btProximo";
            this.btProximo.Size = new System.Drawing.Size(70, 25);
            this.btProximo.TabIndex = 9;
            this.btProximo.Text = ">";
            this.btProximo.UseVisualStyleBackColor = true;
            this.btProximo.Click += new System.EventHandler(this.BtProximoClick);
            // 
            // btAnterior
            // 
            this.btAnterior.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btAnterior.Location = new System.Drawing.Point(568, 5);
            this.btAnterior.Margin = new System.Windows.Forms.Padding(2);
            this.btAnterior.Name = "btAnterior";
            this.btAnterior.Size = new System.Drawing.Size(70, 25);
            this.btAnterior.TabIndex = 8;
            this.btAnterior.Text = "<";
            this.btAnterior.UseVisualStyleBackColor = true;
            this.btAnterior.Click += new System.EventHandler(this.BtAnteriorClick);
            // 
            // btInclui
            // 
            this.btInclui.Location = new System.Drawing.Point(756, 175);
            this.btInclui.Margin = new System.Windows.Forms.Padding(2);
            this.btInclui.Name = "btInclui";
            this.btInclui.Size = new System.Drawing.Size(100, 24);
            this.btInclui.TabIndex = 14;
            this.btInclui.Text = "Incluir";
            this.btInclui.UseVisualStyleBackColor = true;
            this.btInclui.Click += new System.EventHandler(this.BtIncluiClick);
            // 
            // btExclui
            // 
            this.btExclui.Location = new System.Drawing.Point(755, 233);
            this.btExclui.Margin = new System.Windows.Forms.Padding(2);
            this.btExclui.Name = "btExclui";
            this.btExclui.Size = new System.Drawing.Size(100, 24);
            this.btExclui.TabIndex = 16;
            this.btExclui.Text = "Excluir";
            this.btExclui.UseVisualStyleBackColor = true;
            this.btExclui.Click += new System.EventHandler(this.BtExcluiClick);
            // 
            // cbPlugin
            // 
            this.cbPlugin.Enabled = false;
            this.cbPlugin.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cbPlugin.FormattingEnabled = true;
            this.cbPlugin.Location = new System.Drawing.Point(108, 63);
            this.cbPlugin.Margin = new System.Windows.Forms.Padding(2);
            this.cbPlugin.Name = "cbPlugin";
            this.cbPlugin.Size = new System.Drawing.Size(253, 22);
            this.cbPlugin.TabIndex = 5;
            this.cbPlugin.SelectedIndexChanged += new System.EventHandler(this.CbPluginSelectedIndexChanged);
            this.cbPlugin.Enter += new System.EventHandler(this.CbPluginEnter);
            // 
            // btAltera
            // 
            this.btAltera.Location = new System.Drawing.Point(755, 204);
            this.btAltera.Margin = new System.Windows.Forms.Padding(2);
            this.btAltera.Name = "btAltera";
            this.btAltera.Size = new System.Drawing.Size(100, 24);
            this.btAltera.TabIndex = 15;
            this.btAltera.Text = "Alterar";
            this.btAltera.UseVisualStyleBackColor = true;
            this.btAltera.Click += new System.EventHandler(this.BtAlteraClick);
            // 
            // btCancela
            // 
            this.btCancela.Location = new System.Drawing.Point(755, 291);
            this.btCancela.Margin = new System.Windows.Forms.Padding(2);
            this.btCancela.Name = "btCancela";
            this.btCancela.Size = new System.Drawing.Size(100, 24);
            this.btCancela.TabIndex = 18;
            this.btCancela.Text = "Cancelar";
            this.btCancela.UseVisualStyleBackColor = true;
            this.btCancela.Visible = false;
            this.btCancela.Click += new System.EventHandler(this.BtCancelaClick);
            // 
            // btConfirma
            // 
            this.btConfirma.Location = new System.Drawing.Point(755, 262);
            this.btConfirma.Margin = new System.Windows.Forms.Padding(2);
            this.btConfirma.Name = "btConfirma";
            this.btConfirma.Size = new System.Drawing.Size(100, 24);
            this.btConfirma.TabIndex = 17;
            this.btConfirma.Text = "Confirmar";
            this.btConfirma.UseVisualStyleBackColor = true;
            this.btConfirma.Visible = false;
            this.btConfirma.Click += new System.EventHandler(this.BtConfirmaClick);
            // 
            // ofd
            // 
            this.ofd.Filter = "Certificados|*.pfx";
            // 
            // btFecha
            // 
            this.btFecha.Location = new System.Drawing.Point(380, 530);
            this.btFecha.Margin = new System.Windows.Forms.Padding(2);
            this.btFecha.Name = "btFecha";
            this.btFecha.Size = new System.Drawing.Size(100, 25);
            this.btFecha.TabIndex = 230;
            this.btFecha.Text = "Fechar";
            this.btFecha.UseVisualStyleBackColor = true;
            this.btFecha.Click += new System.EventHandler(this.BtFechaClick);
            // 
            // ofdRps
            // 
            this.ofdRps.Filter = "Modelos|*.rtf";
            // 
            // ofdNfse
            // 
            this.ofdNfse.Filter = "Modelos|*.rtf";
            // 
            // pictureBox1
            // 
            this.pictureBox1.Image = ((System.Drawing.Image)(resources.GetObject("pictureBox1.Image")));
            this.pictureBox1.Location = new System.Drawing.Point(755, 5);
            this.pictureBox1.Margin = new System.Windows.Forms.Padding(2);
            this.pictureBox1.Name = "pictureBox1";
            this.pictureBox1.Size = new System.Drawing.Size(100, 79);
            this.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pictureBox1.TabIndex = 39;
            this.pictureBox1.TabStop = false;
            // 
            // lbMensagem
            // 
            this.lbMensagem.ForeColor = System.Drawing.Color.Red;
            this.lbMensagem.Location = new System.Drawing.Point(8, 461);
            this.lbMensagem.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.lbMensagem.Name = "lbMensagem";
            this.lbMensagem.Size = new System.Drawing.Size(357, 19);
            this.lbMensagem.TabIndex = 244;
            this.lbMensagem.Text = ".";
            this.lbMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // btPrimeiro
            // 
            this.btPrimeiro.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btPrimeiro.Location = new System.Drawing.Point(534, 5);
            this.btPrimeiro.Margin = new System.Windows.Forms.Padding(2);
            this.btPrimeiro.Name = "btPrimeiro";
            this.btPrimeiro.Size = new System.Drawing.Size(30, 25);
            this.btPrimeiro.TabIndex = 7;
            this.btPrimeiro.Text = "<<";
            this.btPrimeiro.UseVisualStyleBackColor = true;
            this.btPrimeiro.Click += new System.EventHandler(this.BtPrimeiroClick);
            // 
            // btUltimo
            // 
            this.btUltimo.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btUltimo.Location = new System.Drawing.Point(716, 5);
            this.btUltimo.Margin = new System.Windows.Forms.Padding(2);
            this.btUltimo.Name = "btUltimo";
            this.btUltimo.Size = new System.Drawing.Size(30, 25);
            this.btUltimo.TabIndex = 10;
            this.btUltimo.Text = ">>";
            this.btUltimo.UseVisualStyleBackColor = true;
            this.btUltimo.Click += new System.EventHandler(this.BtUltimoClick);
            // 
            // tabPage1
            // 
            this.tabPage1.BackColor = System.Drawing.Color.White;
            this.tabPage1.Controls.Add(this.groupBox4);
            this.tabPage1.Controls.Add(this.groupBox3);
            this.tabPage1.Controls.Add(this.groupBox1);
            this.tabPage1.Location = new System.Drawing.Point(4, 22);
            this.tabPage1.Name = "tabPage1";
            this.tabPage1.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage1.Size = new System.Drawing.Size(738, 342);
            this.tabPage1.TabIndex = 0;
            this.tabPage1.Text = "Online";
            this.tabPage1.Click += new System.EventHandler(this.TabPage1Click);
            // 
            // groupBox3
            // 
            this.groupBox3.Controls.Add(this.tbUrlBoletoHomo);
            this.groupBox3.Controls.Add(this.tbUrlBoletoProd);
            this.groupBox3.Controls.Add(this.label7);
            this.groupBox3.Controls.Add(this.label6);
            this.groupBox3.Location = new System.Drawing.Point(6, 6);
            this.groupBox3.Name = "groupBox3";
            this.groupBox3.Size = new System.Drawing.Size(723, 93);
            this.groupBox3.TabIndex = 11;
            this.groupBox3.TabStop = false;
            this.groupBox3.Text = "Operação Envio Boleto";
            // 
            // tbUrlBoletoHomo
            // 
            this.tbUrlBoletoHomo.Enabled = false;
            this.tbUrlBoletoHomo.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbUrlBoletoHomo.Location = new System.Drawing.Point(101, 65);
            this.tbUrlBoletoHomo.Margin = new System.Windows.Forms.Padding(2);
            this.tbUrlBoletoHomo.MaxLength = 250;
            this.tbUrlBoletoHomo.Name = "tbUrlBoletoHomo";
            this.tbUrlBoletoHomo.Size = new System.Drawing.Size(608, 20);
            this.tbUrlBoletoHomo.TabIndex = 7;
            // 
            // tbUrlBoletoProd
            // 
            this.tbUrlBoletoProd.Enabled = false;
            this.tbUrlBoletoProd.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbUrlBoletoProd.Location = new System.Drawing.Point(101, 26);
            this.tbUrlBoletoProd.Margin = new System.Windows.Forms.Padding(2);
            this.tbUrlBoletoProd.MaxLength = 250;
            this.tbUrlBoletoProd.Name = "tbUrlBoletoProd";
            this.tbUrlBoletoProd.Size = new System.Drawing.Size(608, 20);
            this.tbUrlBoletoProd.TabIndex = 5;
            // 
            // label7
            // 
            this.label7.Location = new System.Drawing.Point(7, 26);
            this.label7.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(90, 19);
            this.label7.TabIndex = 4;
            this.label7.Text = "Url Produção";
            this.label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.label7.Click += new System.EventHandler(this.Label7Click);
            // 
            // label6
            // 
            this.label6.Location = new System.Drawing.Point(7, 63);
            this.label6.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label6.Name = "label6";
            this.label6.Size = new System.Drawing.Size(90, 19);
            this.label6.TabIndex = 6;
            this.label6.Text = "Url Homologação";
            this.label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.lblCertificado);
            this.groupBox1.Controls.Add(this.lblValidade);
            this.groupBox1.Controls.Add(this.tbSenha);
            this.groupBox1.Controls.Add(this.label9);
            this.groupBox1.Controls.Add(this.cbCriptografar);
            this.groupBox1.Controls.Add(this.tbCertificado);
            this.groupBox1.Controls.Add(this.label5);
            this.groupBox1.Controls.Add(this.btProcura);
            this.groupBox1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.groupBox1.Location = new System.Drawing.Point(6, 223);
            this.groupBox1.Margin = new System.Windows.Forms.Padding(2);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Padding = new System.Windows.Forms.Padding(2);
            this.groupBox1.Size = new System.Drawing.Size(720, 114);
            this.groupBox1.TabIndex = 9;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Certificado Digital A1";
            // 
            // lblCertificado
            // 
            this.lblCertificado.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblCertificado.Location = new System.Drawing.Point(7, 68);
            this.lblCertificado.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.lblCertificado.Name = "lblCertificado";
            this.lblCertificado.Size = new System.Drawing.Size(705, 26);
            this.lblCertificado.TabIndex = 7;
            this.lblCertificado.Text = "Certificado:";
            // 
            // lblValidade
            // 
            this.lblValidade.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblValidade.Location = new System.Drawing.Point(399, 14);
            this.lblValidade.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.lblValidade.Name = "lblValidade";
            this.lblValidade.Size = new System.Drawing.Size(317, 19);
            this.lblValidade.TabIndex = 3;
            this.lblValidade.Text = "Validade:";
            this.lblValidade.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // tbSenha
            // 
            this.tbSenha.Enabled = false;
            this.tbSenha.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbSenha.ForeColor = System.Drawing.SystemColors.WindowText;
            this.tbSenha.Location = new System.Drawing.Point(53, 15);
            this.tbSenha.Margin = new System.Windows.Forms.Padding(2);
            this.tbSenha.Name = "tbSenha";
            this.tbSenha.PasswordChar = '*';
            this.tbSenha.Size = new System.Drawing.Size(231, 20);
            this.tbSenha.TabIndex = 1;
            this.tbSenha.Enter += new System.EventHandler(this.TbSenhaEnter);
            // 
            // label9
            // 
            this.label9.ForeColor = System.Drawing.SystemColors.ControlText;
            this.label9.Location = new System.Drawing.Point(4, 14);
            this.label9.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label9.Name = "label9";
            this.label9.Size = new System.Drawing.Size(45, 19);
            this.label9.TabIndex = 0;
            this.label9.Text = "Senha";
            this.label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // cbCriptografar
            // 
            this.cbCriptografar.Enabled = false;
            this.cbCriptografar.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cbCriptografar.Location = new System.Drawing.Point(306, 14);
            this.cbCriptografar.Margin = new System.Windows.Forms.Padding(2);
            this.cbCriptografar.Name = "cbCriptografar";
            this.cbCriptografar.Size = new System.Drawing.Size(89, 19);
            this.cbCriptografar.TabIndex = 2;
            this.cbCriptografar.Text = "Criptografar";
            this.cbCriptografar.UseVisualStyleBackColor = true;
            this.cbCriptografar.Enter += new System.EventHandler(this.CbCriptografarEnter);
            // 
            // tbCertificado
            // 
            this.tbCertificado.Enabled = false;
            this.tbCertificado.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbCertificado.ForeColor = System.Drawing.SystemColors.WindowText;
            this.tbCertificado.Location = new System.Drawing.Point(53, 41);
            this.tbCertificado.Margin = new System.Windows.Forms.Padding(2);
            this.tbCertificado.Name = "tbCertificado";
            this.tbCertificado.Size = new System.Drawing.Size(631, 20);
            this.tbCertificado.TabIndex = 5;
            this.tbCertificado.Enter += new System.EventHandler(this.TbCertificadoEnter);
            // 
            // label5
            // 
            this.label5.ForeColor = System.Drawing.SystemColors.ControlText;
            this.label5.Location = new System.Drawing.Point(4, 39);
            this.label5.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(45, 19);
            this.label5.TabIndex = 4;
            this.label5.Text = "Arquivo";
            this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // btProcura
            // 
            this.btProcura.Enabled = false;
            this.btProcura.ForeColor = System.Drawing.SystemColors.ControlText;
            this.btProcura.Location = new System.Drawing.Point(685, 38);
            this.btProcura.Margin = new System.Windows.Forms.Padding(2);
            this.btProcura.Name = "btProcura";
            this.btProcura.Size = new System.Drawing.Size(25, 25);
            this.btProcura.TabIndex = 6;
            this.btProcura.Text = "...";
            this.btProcura.UseVisualStyleBackColor = true;
            this.btProcura.Click += new System.EventHandler(this.BtProcuraClick);
            this.btProcura.Enter += new System.EventHandler(this.BtProcuraEnter);
            // 
            // gbxAmbiente
            // 
            this.gbxAmbiente.Controls.Add(this.groupBox2);
            this.gbxAmbiente.Controls.Add(this.rdbProducao);
            this.gbxAmbiente.Controls.Add(this.rdbHomologacao);
            this.gbxAmbiente.Enabled = false;
            this.gbxAmbiente.Location = new System.Drawing.Point(191, 99);
            this.gbxAmbiente.Name = "gbxAmbiente";
            this.gbxAmbiente.Size = new System.Drawing.Size(350, 39);
            this.gbxAmbiente.TabIndex = 11;
            this.gbxAmbiente.TabStop = false;
            this.gbxAmbiente.Text = "Ambiente";
            // 
            // groupBox2
            // 
            this.groupBox2.Controls.Add(this.radioButton1);
            this.groupBox2.Controls.Add(this.radioButton2);
            this.groupBox2.Enabled = false;
            this.groupBox2.Location = new System.Drawing.Point(8, 66);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(350, 39);
            this.groupBox2.TabIndex = 12;
            this.groupBox2.TabStop = false;
            this.groupBox2.Text = "Ambiente";
            // 
            // radioButton1
            // 
            this.radioButton1.Location = new System.Drawing.Point(214, 13);
            this.radioButton1.Name = "radioButton1";
            this.radioButton1.Size = new System.Drawing.Size(104, 21);
            this.radioButton1.TabIndex = 1;
            this.radioButton1.Text = "Produção";
            this.radioButton1.UseVisualStyleBackColor = true;
            // 
            // radioButton2
            // 
            this.radioButton2.Checked = true;
            this.radioButton2.Location = new System.Drawing.Point(54, 13);
            this.radioButton2.Name = "radioButton2";
            this.radioButton2.Size = new System.Drawing.Size(104, 21);
            this.radioButton2.TabIndex = 0;
            this.radioButton2.TabStop = true;
            this.radioButton2.Text = "Homologação";
            this.radioButton2.UseVisualStyleBackColor = true;
            // 
            // rdbProducao
            // 
            this.rdbProducao.Location = new System.Drawing.Point(214, 13);
            this.rdbProducao.Name = "rdbProducao";
            this.rdbProducao.Size = new System.Drawing.Size(104, 21);
            this.rdbProducao.TabIndex = 1;
            this.rdbProducao.Text = "Produção";
            this.rdbProducao.UseVisualStyleBackColor = true;
            // 
            // rdbHomologacao
            // 
            this.rdbHomologacao.Checked = true;
            this.rdbHomologacao.Location = new System.Drawing.Point(54, 13);
            this.rdbHomologacao.Name = "rdbHomologacao";
            this.rdbHomologacao.Size = new System.Drawing.Size(104, 21);
            this.rdbHomologacao.TabIndex = 0;
            this.rdbHomologacao.TabStop = true;
            this.rdbHomologacao.Text = "Homologação";
            this.rdbHomologacao.UseVisualStyleBackColor = true;
            // 
            // tabComplemento
            // 
            this.tabComplemento.Controls.Add(this.tabPage1);
            this.tabComplemento.Controls.Add(this.tabComple);
            this.tabComplemento.Location = new System.Drawing.Point(5, 144);
            this.tabComplemento.Name = "tabComplemento";
            this.tabComplemento.SelectedIndex = 0;
            this.tabComplemento.Size = new System.Drawing.Size(746, 368);
            this.tabComplemento.TabIndex = 1;
            // 
            // tabComple
            // 
            this.tabComple.Controls.Add(this.btExcluirComp);
            this.tabComple.Controls.Add(this.dgvComplemento);
            this.tabComple.Location = new System.Drawing.Point(4, 22);
            this.tabComple.Name = "tabComple";
            this.tabComple.Padding = new System.Windows.Forms.Padding(3);
            this.tabComple.Size = new System.Drawing.Size(738, 321);
            this.tabComple.TabIndex = 1;
            this.tabComple.Text = "Complemento";
            this.tabComple.UseVisualStyleBackColor = true;
            // 
            // btExcluirComp
            // 
            this.btExcluirComp.Enabled = false;
            this.btExcluirComp.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btExcluirComp.Location = new System.Drawing.Point(682, 6);
            this.btExcluirComp.Name = "btExcluirComp";
            this.btExcluirComp.Size = new System.Drawing.Size(42, 23);
            this.btExcluirComp.TabIndex = 312;
            this.btExcluirComp.Text = "X";
            this.btExcluirComp.UseVisualStyleBackColor = true;
            this.btExcluirComp.Click += new System.EventHandler(this.BtExcluirCompClick);
            // 
            // dgvComplemento
            // 
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dgvComplemento.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1;
            this.dgvComplemento.BackgroundColor = System.Drawing.Color.White;
            this.dgvComplemento.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvComplemento.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.dataGridViewTextBoxColumn1,
            this.dataGridViewTextBoxColumn2});
            this.dgvComplemento.Enabled = false;
            this.dgvComplemento.Location = new System.Drawing.Point(6, 6);
            this.dgvComplemento.Name = "dgvComplemento";
            dataGridViewCellStyle2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dgvComplemento.RowsDefaultCellStyle = dataGridViewCellStyle2;
            this.dgvComplemento.Size = new System.Drawing.Size(664, 353);
            this.dgvComplemento.TabIndex = 311;
            this.dgvComplemento.CellContentClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.DgvComplementoCellContentClick);
            // 
            // dataGridViewTextBoxColumn1
            // 
            this.dataGridViewTextBoxColumn1.HeaderText = "Nome";
            this.dataGridViewTextBoxColumn1.Name = "dataGridViewTextBoxColumn1";
            this.dataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.True;
            this.dataGridViewTextBoxColumn1.Width = 250;
            // 
            // dataGridViewTextBoxColumn2
            // 
            this.dataGridViewTextBoxColumn2.HeaderText = "Valor";
            this.dataGridViewTextBoxColumn2.Name = "dataGridViewTextBoxColumn2";
            this.dataGridViewTextBoxColumn2.Width = 370;
            // 
            // label4
            // 
            this.label4.Location = new System.Drawing.Point(6, 37);
            this.label4.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(100, 19);
            this.label4.TabIndex = 2;
            this.label4.Text = "Número do Banco";
            this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.label4.Click += new System.EventHandler(this.Label4Click);
            // 
            // tbNumeroBanco
            // 
            this.tbNumeroBanco.Enabled = false;
            this.tbNumeroBanco.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbNumeroBanco.Location = new System.Drawing.Point(108, 37);
            this.tbNumeroBanco.Margin = new System.Windows.Forms.Padding(2);
            this.tbNumeroBanco.MaxLength = 14;
            this.tbNumeroBanco.Name = "tbNumeroBanco";
            this.tbNumeroBanco.Size = new System.Drawing.Size(105, 20);
            this.tbNumeroBanco.TabIndex = 3;
            // 
            // groupBox4
            // 
            this.groupBox4.Controls.Add(this.tbUrlTokenHomo);
            this.groupBox4.Controls.Add(this.label11);
            this.groupBox4.Controls.Add(this.tbUrlTokenProd);
            this.groupBox4.Controls.Add(this.label10);
            this.groupBox4.Location = new System.Drawing.Point(6, 110);
            this.groupBox4.Name = "groupBox4";
            this.groupBox4.Size = new System.Drawing.Size(725, 100);
            this.groupBox4.TabIndex = 12;
            this.groupBox4.TabStop = false;
            this.groupBox4.Text = "Operação Valida Token";
            // 
            // tbUrlTokenHomo
            // 
            this.tbUrlTokenHomo.Enabled = false;
            this.tbUrlTokenHomo.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbUrlTokenHomo.Location = new System.Drawing.Point(104, 57);
            this.tbUrlTokenHomo.Margin = new System.Windows.Forms.Padding(2);
            this.tbUrlTokenHomo.MaxLength = 250;
            this.tbUrlTokenHomo.Name = "tbUrlTokenHomo";
            this.tbUrlTokenHomo.Size = new System.Drawing.Size(608, 20);
            this.tbUrlTokenHomo.TabIndex = 12;
            // 
            // label11
            // 
            this.label11.Location = new System.Drawing.Point(7, 60);
            this.label11.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(90, 19);
            this.label11.TabIndex = 11;
            this.label11.Text = "Url Homologação";
            this.label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // tbUrlTokenProd
            // 
            this.tbUrlTokenProd.Enabled = false;
            this.tbUrlTokenProd.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tbUrlTokenProd.Location = new System.Drawing.Point(104, 22);
            this.tbUrlTokenProd.Margin = new System.Windows.Forms.Padding(2);
            this.tbUrlTokenProd.MaxLength = 250;
            this.tbUrlTokenProd.Name = "tbUrlTokenProd";
            this.tbUrlTokenProd.Size = new System.Drawing.Size(608, 20);
            this.tbUrlTokenProd.TabIndex = 10;
            // 
            // label10
            // 
            this.label10.Location = new System.Drawing.Point(7, 22);
            this.label10.Margin = new System.Windows.Forms.Padding(2, 0, 2, 0);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(90, 19);
            this.label10.TabIndex = 9;
            this.label10.Text = "Url Produção";
            this.label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // MainForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(861, 560);
            this.Controls.Add(this.tbNumeroBanco);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.gbxAmbiente);
            this.Controls.Add(this.btUltimo);
            this.Controls.Add(this.btPrimeiro);
            this.Controls.Add(this.tabComplemento);
            this.Controls.Add(this.lbMensagem);
            this.Controls.Add(this.pictureBox1);
            this.Controls.Add(this.btFecha);
            this.Controls.Add(this.btCancela);
            this.Controls.Add(this.btConfirma);
            this.Controls.Add(this.btAltera);
            this.Controls.Add(this.cbPlugin);
            this.Controls.Add(this.btExclui);
            this.Controls.Add(this.btInclui);
            this.Controls.Add(this.btAnterior);
            this.Controls.Add(this.btProximo);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.tbCnpj);
            this.Controls.Add(this.label1);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 7.8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
            this.Name = "MainForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Configuração do Integrador Hub Bancário";
            this.Load += new System.EventHandler(this.MainFormLoad);
            ((System.ComponentModel.ISupportInitialize)(this.pictureBox1)).EndInit();
            this.tabPage1.ResumeLayout(false);
            this.groupBox3.ResumeLayout(false);
            this.groupBox3.PerformLayout();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.gbxAmbiente.ResumeLayout(false);
            this.groupBox2.ResumeLayout(false);
            this.tabComplemento.ResumeLayout(false);
            this.tabComple.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvComplemento)).EndInit();
            this.groupBox4.ResumeLayout(false);
            this.groupBox4.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion

        /// <summary>
        /// Wired to the form's Load event; all loading is done in the constructor before the form
        /// is shown.
        /// </summary>
        private void MainFormLoad(object sender, EventArgs e)
        {
        }
        /// <summary>
        /// Wired to the complement grid's CellContentClick event; grid edits are read only when
        /// AtualizaDados copies the rows.
        /// </summary>
        private void DgvComplementoCellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }
        private void BtExcluirCompClick(object sender, EventArgs e)
        {
            // Removes the current complement row, never the new-row placeholder.
            if (dgvComplemento.CurrentRow != null && !dgvComplemento.CurrentRow.IsNewRow)
                dgvComplemento.Rows.Remove(dgvComplemento.CurrentRow);
        }
        private void TabXmlClick(object sender, EventArgs e)
        {
        }
    }
}
