// Stand-in for the fax engine, a fax server that drives modems and cannot be had here. It answers
// the engine's controls SFCSEnv and SFCSSendFax under their ProgIDs, so that CreateObject finds it
// in the program's folder. No fax service runs: a send mission is written as a file into the
// engine's RUN folder, and nothing sends it.
//
// Its one setting is the environment variable SFCS_FOLDER, the engine's folder. Its sub folders
// are numbered as AxSFCSEnv's comments number them: 0 RUN, 1 LOG, 2 GETFILE, 3 PUTFILE. The return
// codes are those of SFCSEnv_Define.Vb and SFCSSendFax_Define.Vb.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;

namespace SFCSEngine
{
    [ProgId("SFCSLib.SFCSEnv.1")]
    public class SFCSEnv : SFCSLib._DSFCSEnv
    {
        private static readonly string[] SubFolders = { "RUN", "LOG", "GETFILE", "PUTFILE" };

        public int CheckInstall()
        {
            string folder = Environment.GetEnvironmentVariable("SFCS_FOLDER");
            if (string.IsNullOrEmpty(folder)) return 1;     // SFCSENV_ERR_NoRegInstall
            if (!Directory.Exists(folder)) return 2;        // SFCSENV_ERR_NoInstall
            return 0;
        }

        public int CheckSubFolder(int lMode)
        {
            string path = "";
            int ret = GetSubFolder(lMode, ref path);
            if (ret == 100) return ret;
            return ret == 0 && Directory.Exists(path) ? 0 : 7;  // SFCSENV_ERR_NoFolder
        }

        // No fax service runs here.
        public int CheckServiceStatus()
        {
            return 0;   // SFCSENV_SERVICE_STOP
        }

        public int GetSfcsFolder(ref string pGet)
        {
            pGet = Environment.GetEnvironmentVariable("SFCS_FOLDER") ?? "";
            return CheckInstall();
        }

        public int GetSubFolder(int lMode, ref string pGet)
        {
            if (lMode < 0 || lMode >= SubFolders.Length) return 100;   // SFCSENV_ERR_PARAM_MODE
            int ret = GetSfcsFolder(ref pGet);
            pGet = Path.Combine(pGet, SubFolders[lMode]);
            return ret;
        }

        public int GetCtrlFolder(ref string pGet) { throw new NotSupportedException(); }
        public int GetDataFolder(ref string pGet) { throw new NotSupportedException(); }
        public int GetRunInfoString(string pSection, string pKey, string pDefault, ref string pGet) { throw new NotSupportedException(); }
        public int GetRunInfoInt(string pSection, string pKey, int lDefault) { throw new NotSupportedException(); }
        public int GetViewerFolder(ref string pGet) { throw new NotSupportedException(); }
        public void AboutBox() { throw new NotSupportedException(); }
    }

    [ProgId("SFCSLib.SFCSSendFax.1")]
    public class SFCSSendFax : SFCSLib._DSFCSSendFax
    {
        private static readonly string[] SendKeys = { "Fax", "Company", "Division", "Position", "Name", "Title", "Telephone", "ZipCode", "Address1", "Address2", "FCode", "FreeArea", "Speed", "Comp", "Ecm" };

        private readonly List<string[]> sendInfo = new List<string[]>();
        private readonly List<string> docInfo = new List<string>();
        private short docParam;

        public void ResetSendInfo()
        {
            sendInfo.Clear();
        }

        public int AddSendInfo(string pFax, string pCompany, string pDivision, string pPosition, string pName, string pTitle, string pTelephone, string pZipCode, string pAddress1, string pAddress2, string pFCode, string pFreeArea, short sSpeed, short sComp, short sEcm)
        {
            sendInfo.Add(new[] { pFax, pCompany, pDivision, pPosition, pName, pTitle, pTelephone, pZipCode, pAddress1, pAddress2, pFCode, pFreeArea, sSpeed.ToString(), sComp.ToString(), sEcm.ToString() });
            return 0;
        }

        public void ResetDocInfo()
        {
            docInfo.Clear();
        }

        public int AddDocInfo(string pDocName)
        {
            docInfo.Add(pDocName);
            return 0;
        }

        // 1 (SFCSSENDFAX_DOCPAPAME_DELETE): the documents are deleted after sending.
        public void SetDocInfoParam(short sParam)
        {
            docParam = sParam;
        }

        // Writes one new mission file into RUN. The lists stay as they are; the caller resets them.
        public int MakeSendMission(string pCoverName, string pUserInfo, string pUserID, string pAcount)
        {
            if (sendInfo.Count == 0) return 101;                                    // SFCSSENDFAX_ERR_PARAM_SENDNUM
            if (sendInfo.Exists(send => string.IsNullOrEmpty(send[0]))) return 103; // SFCSSENDFAX_ERR_PARAM_FAX
            if (docInfo.Count == 0 && string.IsNullOrEmpty(pCoverName)) return 104; // SFCSSENDFAX_ERR_PARAM_DOCorCOVER
            if (docInfo.Exists(string.IsNullOrEmpty)) return 105;                   // SFCSSENDFAX_ERR_PARAM_DOCNAME

            string run = "";
            if (new SFCSEnv().GetSubFolder(0, ref run) == 1) return 2;              // SFCSSENDFAX_ERR_GetMisFolder
            if (!Directory.Exists(run)) return 1;                                   // SFCSSENDFAX_ERR_NoMisFolder

            var text = new StringBuilder();
            text.AppendLine("[Mission]");
            text.AppendLine("CoverName=" + pCoverName);
            text.AppendLine("UserInfo=" + pUserInfo);
            text.AppendLine("UserID=" + pUserID);
            text.AppendLine("Acount=" + pAcount);
            text.AppendLine("DocParam=" + docParam);
            text.AppendLine("SendCount=" + sendInfo.Count);
            text.AppendLine("DocCount=" + docInfo.Count);
            for (int i = 0; i < sendInfo.Count; i++)
            {
                text.AppendLine("[Send" + (i + 1) + "]");
                for (int k = 0; k < SendKeys.Length; k++)
                {
                    text.AppendLine(SendKeys[k] + "=" + sendInfo[i][k]);
                }
            }
            for (int i = 0; i < docInfo.Count; i++)
            {
                text.AppendLine("[Doc" + (i + 1) + "]");
                text.AppendLine("File=" + docInfo[i]);
            }
            File.WriteAllText(Path.Combine(run, Guid.NewGuid().ToString("N") + ".ini"), text.ToString());
            return 0;
        }
    }
}
