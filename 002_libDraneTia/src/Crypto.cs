using System;
using System.IO;
using System.Security.Cryptography;

namespace libDraneTia
{
    /// <summary>
    /// This class provides a triple DES encryption.
    /// </summary>
    internal class Crypto
    {
        /// <summary>
        /// The __key_192.
        /// </summary>
        private static byte[] KEY_192 =
        {
            0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00,
            0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00
        };

        /// <summary>
        /// The __iv_192.
        /// </summary>
        private static byte[] IV_192 =
        {
            0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00,
            0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00
        };

        /// <summary>
        /// This method create Triple Des encryption string.
        /// </summary>
        /// <param name="value">The text to be encrypted.</param>
        /// <returns>The encrypted text.</returns>
        public static string EncryptTripleDes(string value)
        {
            string encryptedData = string.Empty;

            if (!string.IsNullOrEmpty(value))
            {


                TripleDESCryptoServiceProvider tDes = new TripleDESCryptoServiceProvider();
                MemoryStream output = new MemoryStream();

                CryptoStream cryptoStream = new CryptoStream(output, tDes.CreateEncryptor(KEY_192, IV_192), CryptoStreamMode.Write);
                StreamWriter writer = new StreamWriter(cryptoStream);
                writer.Write(value);
                writer.Flush();
                cryptoStream.FlushFinalBlock();
                output.Flush();

                encryptedData = Convert.ToBase64String(output.GetBuffer(), 0, (int)output.Length);
            }
            return encryptedData;
        }

        /// <summary>
        /// Decrypt a Triple DES data string.
        /// </summary>
        /// <param name="value">The value to be decrypted.</param>
        /// <returns>The decrypted data.</returns>
        public static string DecryptTripleDES(string value)
        {
            string clearData = string.Empty;

            if (!string.IsNullOrEmpty(value))
            {
                TripleDESCryptoServiceProvider tDes = new TripleDESCryptoServiceProvider();
                byte[] dataFromBase64 = Convert.FromBase64String(value);


                MemoryStream dataStream = new MemoryStream(dataFromBase64);
                CryptoStream cryptoStream = new CryptoStream(dataStream,tDes.CreateDecryptor(KEY_192, IV_192),CryptoStreamMode.Read);
                StreamReader reader = new StreamReader(cryptoStream);

                clearData = reader.ReadToEnd();
            }
            return clearData;
        }
    }
}
