// Stands in for the maker's licence service cls_認証2014 (its licence server and key check cannot be
// had here). It always refuses: CheckLicence finds no licence, there is no expiry date, no licence
// count, no emergency password and no advertisement picture. The program then runs as its trial
// (お試し版), which the main menu's own code starts and ends. In the global namespace because the
// program names it unqualified.
using System;
using System.Security.Cryptography;
using System.Text;

public class cls_認証2014
{
    public enum EN_AppNo { e有給管理君 = 1 }

    public enum EN_ライセンス状態 { e未登録 = 0, e認証済 = 1, e期限間近版 = 2, e期限切れ = 3 }

    public EN_AppNo ソフト種別 { get; set; }
    public string ConnectionString { get; set; }

    /// <summary>State found by the last CheckLicence: always 未登録.</summary>
    public EN_ライセンス状態 認証状態 { get; private set; }

    /// <summary>No licence, so no expiry date (DateTime.MinValue).</summary>
    public DateTime 有効期限 { get { return DateTime.MinValue; } }

    /// <summary>No licence, so no licensed companies.</summary>
    public int ライセンス数 { get { return 0; } }

    /// <summary>The picture of the maker's advertisement: none here.</summary>
    public string 画像URL { get { return ""; } }

    /// <summary>Looks for a registered licence: none can be verified here, so False.</summary>
    public bool CheckLicence(bool blnMSG)
    {
        認証状態 = EN_ライセンス状態.e未登録;
        return false;
    }

    /// <summary>The month's emergency password: none ("" never logs in).</summary>
    public string Get_緊急用(int intMonth) { return ""; }

    /// <summary>
    /// The key a user quotes when asking for a licence: the MD5 (hex) of this machine's name and the
    /// product number.
    /// </summary>
    public string Get_MD5()
    {
        using (var md5 = MD5.Create())
        {
            byte[] hash = md5.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName + ":" + (int)ソフト種別));
            var sb = new StringBuilder();
            foreach (byte b in hash) sb.Append(b.ToString("X2"));
            return sb.ToString();
        }
    }
}
