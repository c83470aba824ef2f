using System;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;

namespace hubbancariocomum
{
    /// <summary>
    /// Symmetric encryption of the certificate passwords kept in integrador_hubbancario.xml.
    /// The cipher text is Base64, so the XML file can hold it.
    /// </summary>
    public class Criptografia
    {
        private static readonly byte[] chave = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("hubbancariocomum.Criptografia"));

        public string Encrypt(string texto)
        {
            using (Aes aes = Aes.Create())
            {
                aes.Key = chave;
                aes.GenerateIV();
                byte[] dados = Encoding.UTF8.GetBytes(texto);
                byte[] cifrado = aes.CreateEncryptor().TransformFinalBlock(dados, 0, dados.Length);
                byte[] saida = new byte[aes.IV.Length + cifrado.Length];
                aes.IV.CopyTo(saida, 0);
                cifrado.CopyTo(saida, aes.IV.Length);
                return Convert.ToBase64String(saida);
            }
        }

        public string Decrypt(string texto)
        {
            byte[] entrada = Convert.FromBase64String(texto);
            using (Aes aes = Aes.Create())
            {
                aes.Key = chave;
                byte[] iv = new byte[16];
                Array.Copy(entrada, iv, 16);
                aes.IV = iv;
                byte[] dados = aes.CreateDecryptor().TransformFinalBlock(entrada, 16, entrada.Length - 16);
                return Encoding.UTF8.GetString(dados);
            }
        }
    }

    public class AssinadorXml
    {
        /// <summary>
        /// Loads the PFX file arquivo with the password senha. A wrong password or a missing file
        /// throws.
        /// </summary>
        public static X509Certificate2 CarregaCertificado(string cnpj, string senha, string arquivo)
        {
            return new X509Certificate2(arquivo, senha);
        }
    }
}
