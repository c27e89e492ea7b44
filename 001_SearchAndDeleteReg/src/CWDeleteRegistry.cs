/*
 * Finds and deletes registry keys under the current user's hive that hold toolbar and
 * CommandManager entries for one add-in version title. The constructor stores that title and its
 * related titles. The public DeleteCWToolbarKeysInSWReg maps the title to its supported host
 * versions. For each host version, the private overload collects candidate key paths from twelve
 * locations, then deletes each one as a whole tree. A key counts as a candidate when its RefName
 * or Title value contains the stored title.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Microsoft.Win32;
using System.Windows.Forms;
namespace SearchAndDeleteReg
{
    class CWDeleteRegistry
    {
        /// <summary>
        /// Version title given to the constructor. It is matched as a case-sensitive substring of
        /// registry values, so any value that merely contains this text is selected.
        /// </summary>
        private string m_sCWVersion = "";
        /// <summary>
        /// Extra titles that also mark a CommandManager key for removal. Only GetCommandManagerKeys
        /// reads this list; custom toolbar matching ignores it.
        /// </summary>
        private List<string> m_sRelatedTitles = new List<string>();
        /// <summary>
        /// Every open and delete in the class is relative to this hive, so all built paths start at
        /// "Software" with no hive prefix.
        /// </summary>
        RegistryKey m_BaseRegistryKey = Registry.CurrentUser;
        /// <summary>
        /// When false, no message box is shown at all, neither the error text nor the final list of
        /// deleted keys.
        /// </summary>
        private bool m_bShowMsg = false;
        public CWDeleteRegistry(string isCWVersion, bool ibShowMsg)
        {
            m_sCWVersion = isCWVersion;
            m_bShowMsg = ibShowMsg;
            // Must run after m_sCWVersion is set, because the related titles are chosen from it.
            SetRelatedTitles();
        }
        private void SetRelatedTitles()
        {
            // Exact string equality, so only these four titles gain the related title; every other
            // title leaves the list empty.
            if (m_sCWVersion == "CAMWorks 2020" || m_sCWVersion == "CAMWorks 2021" || m_sCWVersion == "CAMWorks 2022" || m_sCWVersion == "CAMWorks 2023")
                m_sRelatedTitles.Add("CAMWorks Additive Manufacturing");
        }

        /// <summary>
        /// Convert registry value kind 
        /// </summary>
        /// <param name="iValueKindStr">IN: value kind to convert</param>
        /// <returns>Registry Key Value based on iValueKindStr</returns>
        private RegistryValueKind GetRegValueKind(string iValueKindStr)
        {
            // Case-sensitive comparisons: "dword" or any other unlisted text falls through to
            // Unknown.
            if (iValueKindStr.Equals("Binary"))
                return RegistryValueKind.Binary;
            else if (iValueKindStr.Equals("DWord"))
                return RegistryValueKind.DWord;
            else if (iValueKindStr.Equals("ExpandString"))
                return RegistryValueKind.ExpandString;
            else if (iValueKindStr.Equals("MultiString"))
                return RegistryValueKind.MultiString;
            else if (iValueKindStr.Equals("QWord"))
                return RegistryValueKind.QWord;
            else if (iValueKindStr.Equals("String"))
                return RegistryValueKind.String;

            return RegistryValueKind.Unknown;
        }
        /// <summary>
        /// Appends to the caller's list without clearing it. A title matching no branch adds
        /// nothing, so the caller's loop runs zero times.
        /// </summary>
        public void GetSupportedSolidWorksVersions(ref List<string> oListSupportedSWversions)
        {
            // This check stands alone; the else-if chain starts with the next if. Every branch
            // tests exact equality, so at most one branch adds entries.
            if (m_sCWVersion == "CAMWorks 2011")
            {
                oListSupportedSWversions.Add("SolidWorks 2010");
                oListSupportedSWversions.Add("SolidWorks 2011");
            }
            if (m_sCWVersion == "CAMWorks 2012")
            {
                oListSupportedSWversions.Add("SolidWorks 2011");
                oListSupportedSWversions.Add("SolidWorks 2012");
                oListSupportedSWversions.Add("SolidWorks 2013");
            }
            else if (m_sCWVersion == "CAMWorks 2013")
            {
                oListSupportedSWversions.Add("SolidWorks 2012");
                oListSupportedSWversions.Add("SolidWorks 2013");
                oListSupportedSWversions.Add("SolidWorks 2014");
            }
            else if (m_sCWVersion == "CAMWorks 2014")
            {
                oListSupportedSWversions.Add("SolidWorks 2013");
                oListSupportedSWversions.Add("SolidWorks 2014");
            }
            else if (m_sCWVersion == "CAMWorks 2015")
            {
                oListSupportedSWversions.Add("SolidWorks 2014");
                oListSupportedSWversions.Add("SolidWorks 2015");
            }
            else if (m_sCWVersion == "CAMWorks 2016")
            {
                oListSupportedSWversions.Add("SolidWorks 2015");
                oListSupportedSWversions.Add("SolidWorks 2016");
            }
            else if (m_sCWVersion == "CAMWorks 2017")
            {
                oListSupportedSWversions.Add("SolidWorks 2016");
                oListSupportedSWversions.Add("SolidWorks 2017");
            }
            else if (m_sCWVersion == "CAMWorks 2018")
            {
                oListSupportedSWversions.Add("SolidWorks 2017");
                oListSupportedSWversions.Add("SolidWorks 2018");
                oListSupportedSWversions.Add("SolidWorks 2019");
            }
            else if (m_sCWVersion == "CAMWorks 2019")
            {
                oListSupportedSWversions.Add("SolidWorks 2018");
                oListSupportedSWversions.Add("SolidWorks 2019");
                oListSupportedSWversions.Add("SolidWorks 2020");
            }
            else if (m_sCWVersion == "CAMWorks 2020")
            {
                oListSupportedSWversions.Add("SolidWorks 2019");
                oListSupportedSWversions.Add("SolidWorks 2020");
            }
            else if (m_sCWVersion == "CAMWorks 2021")
            {
                oListSupportedSWversions.Add("SolidWorks 2020");
                oListSupportedSWversions.Add("SolidWorks 2021");
            }
            else if (m_sCWVersion == "CAMWorks 2022")
            {
                oListSupportedSWversions.Add("SolidWorks 2021");
                oListSupportedSWversions.Add("SolidWorks 2022");
            }
            else if (m_sCWVersion == "CAMWorks 2023")
            {
                oListSupportedSWversions.Add("SolidWorks 2022");
                oListSupportedSWversions.Add("SolidWorks 2023");
                oListSupportedSWversions.Add("SolidWorks 2024");
            }
            else if (m_sCWVersion == "SOLIDWORKS CAM")
            {
                oListSupportedSWversions.Add("SolidWorks 2020");
                oListSupportedSWversions.Add("SolidWorks 2021");
                oListSupportedSWversions.Add("SolidWorks 2022");
                oListSupportedSWversions.Add("SolidWorks 2023");
            }
            else if (m_sCWVersion == "CAMWorks TBM")
            {
                oListSupportedSWversions.Add("SolidWorks 2020");
                oListSupportedSWversions.Add("SolidWorks 2021");
                oListSupportedSWversions.Add("SolidWorks 2022");
                oListSupportedSWversions.Add("SolidWorks 2023");
                oListSupportedSWversions.Add("SolidWorks 2024");
            }
            else if (m_sCWVersion == "SOLIDWORKS CAM TBM")
            {
                oListSupportedSWversions.Add("SolidWorks 2020");
                oListSupportedSWversions.Add("SolidWorks 2021");
                oListSupportedSWversions.Add("SolidWorks 2022");
                oListSupportedSWversions.Add("SolidWorks 2023");
            }
        }
        /// <summary>
        /// Public entry point. It gathers the supported host versions, runs the per-version
        /// deletion for each, and builds one report from the results.
        /// </summary>
        public void DeleteCWToolbarKeysInSWReg()
        {
            List<string> slistSupportedSWversions = new List<string>();
            if (slistSupportedSWversions == null)
            {
                if (m_bShowMsg)
                    MessageBox.Show("Failed!", "CAMWorks", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            GetSupportedSolidWorksVersions(ref slistSupportedSWversions);
            int iNumSWVersions = slistSupportedSWversions.Count;
            // The report starts with a header. Each host version then adds its name followed by
            // the paths the overload reports for it.
            string sAllStatusMsg = "Keys Deleted :\n\n";
            for (int iSWVersion = 0; iSWVersion < iNumSWVersions; iSWVersion++)
            {
                string sSWVersion = slistSupportedSWversions[iSWVersion];
                // Empty version names are skipped, since they would build meaningless registry
                // paths.
                if (sSWVersion.Length < 1) continue;
                string sKeysDeleted = "";
                DeleteCWToolbarKeysInSWReg(sSWVersion, ref sKeysDeleted);
                sAllStatusMsg = sAllStatusMsg + sSWVersion + " :\n" + sKeysDeleted + "\n";
            }
            if (m_bShowMsg)
            {
                string temp = "CAMWorks";
                MessageBox.Show(sAllStatusMsg, temp, MessageBoxButtons.OK);
            }

            return;
        }

        /// <summary>
        /// Works in two phases: it first collects candidate paths from all twelve locations, then
        /// deletes them. The text written to osKeysDeleted lists the paths actually removed, one
        /// per line.
        /// </summary>
        private void DeleteCWToolbarKeysInSWReg(string isSWVersion, ref string osKeysDeleted)
        {
            RegistryKey MyBaseRegistryKey = m_BaseRegistryKey;

            List<string> slistCATKeysToDelete = new List<string>();
            if (slistCATKeysToDelete == null)
            {
                if (m_bShowMsg)
                    MessageBox.Show("Failed!", "CAMWorks", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            // The first six calls search the host product's own Software root. Each area (assembly
            // context, part context, custom toolbars) is searched both directly and under
            // Wow6432Node.
            GetCommandManagerKeys(isSWVersion, "AssyContext", ref slistCATKeysToDelete, false, false);
            GetCommandManagerKeys(isSWVersion, "PartContext", ref slistCATKeysToDelete, false, false);
            GetCommandManagerKeys(isSWVersion, "AssyContext", ref slistCATKeysToDelete, true, false);
            GetCommandManagerKeys(isSWVersion, "PartContext", ref slistCATKeysToDelete, true, false);
            GetCustomAPIToolbarKeys(isSWVersion, ref slistCATKeysToDelete, false, false);
            GetCustomAPIToolbarKeys(isSWVersion, ref slistCATKeysToDelete, true, false);

            // The second six calls repeat the same areas under the per-version solids root that
            // GetCommandManagerKeys derives from the host version name.
            GetCommandManagerKeys(isSWVersion, "AssyContext", ref slistCATKeysToDelete, false, true);
            GetCommandManagerKeys(isSWVersion, "PartContext", ref slistCATKeysToDelete, false, true);
            GetCommandManagerKeys(isSWVersion, "AssyContext", ref slistCATKeysToDelete, true, true);
            GetCommandManagerKeys(isSWVersion, "PartContext", ref slistCATKeysToDelete, true, true);
            GetCustomAPIToolbarKeys(isSWVersion, ref slistCATKeysToDelete, false, true);
            GetCustomAPIToolbarKeys(isSWVersion, ref slistCATKeysToDelete, true, true);


            //Remove all CAM keys 
            string sKeysDeleted = "";
            int iNumCAMKeys = slistCATKeysToDelete.Count;
            for (int iKey = 0; iKey < iNumCAMKeys; iKey++)
            {
                RegistryKey MyBaseRegistryKey1 = m_BaseRegistryKey;
                string sCAMKeyPath = slistCATKeysToDelete[iKey];
                // Paths that no longer open are skipped and left out of the report.
                RegistryKey theKey = MyBaseRegistryKey1.OpenSubKey(sCAMKeyPath);
                if (theKey == null) continue;

                // DeleteSubKeyTree removes the key together with all of its subkeys and values.
                MyBaseRegistryKey1.DeleteSubKeyTree(sCAMKeyPath);
                sKeysDeleted = sKeysDeleted + sCAMKeyPath + "\n";
                // The read handle is closed only after the delete, because it was opened just to
                // confirm that the key exists.
                theKey.Close();
            }
            // The test uses the candidate count, not the number deleted. If candidates were found
            // but none opened, the result is an empty string rather than the placeholder message.
            if (iNumCAMKeys > 0)
                osKeysDeleted = sKeysDeleted;
            else
                osKeysDeleted = "\tNo CAMWorks key to be deleted.";

            return;
        }
        /// <summary>
        /// Appends to oListCATKeysToDelete the full path of each child under the chosen
        /// CommandManager context whose RefName value contains the version title or any related
        /// title.
        /// </summary>
        private void GetCommandManagerKeys(string isSWVersion, string sContext, ref List<string> oListCATKeysToDelete, bool ibWow6432Node, bool ibCAMSolids)
        {
            RegistryKey MyBaseRegistryKey = m_BaseRegistryKey;

            string sCWRegKey = "";
            string sTmp = isSWVersion;
            // The host prefix, including its trailing space, is replaced. A host version ending in
            // 2021 therefore becomes the solids prefix directly followed by 2021, with no space.
            string sCAMVersion = sTmp.Replace("SolidWorks ", "CAMWorksSolids");
            // The two flags pick one of four roots: the host root or the solids root, each either
            // directly under Software or under Software\Wow6432Node.
            if (ibWow6432Node)
            {
                if (ibCAMSolids)
                    sCWRegKey = "Software\\Wow6432Node\\" + sCAMVersion + "\\";
                else
                    sCWRegKey = "Software\\Wow6432Node\\SolidWorks\\";
            }
            else
            {
                if (ibCAMSolids)
                    sCWRegKey = "Software\\" + sCAMVersion + "\\";
                else
                    sCWRegKey = "Software\\SolidWorks\\";
            }

            // The full host version name is nested under whichever root was chosen, the solids
            // root included.
            string sCWRegKey1 = sCWRegKey + isSWVersion + "\\User Interface\\CommandManager\\" + sContext;
            RegistryKey Key = MyBaseRegistryKey.OpenSubKey(sCWRegKey1);
            if (Key == null) return;

            int iNumSubKeys = Key.SubKeyCount;
            string[] subkeys = Key.GetSubKeyNames();
            // Returns early when there are no children or when the name array's length differs
            // from SubKeyCount, for example if the key changed between the two reads.
            if (iNumSubKeys < 1 || subkeys.GetLength(0) != iNumSubKeys) return;

            int i = 0;
            for (i = 0; i < iNumSubKeys; i++)
            {
                RegistryKey MyBaseRegistryKey1 = m_BaseRegistryKey;
                string sKeyPath = sCWRegKey1 + "\\" + subkeys[i];
                RegistryKey theSubKey = MyBaseRegistryKey1.OpenSubKey(sKeyPath);
                if (theSubKey == null) continue;

                string sDefaultValue = "";
                // A missing RefName falls back to the default string, so ToString is never called
                // on null.
                string sValue = theSubKey.GetValue("RefName", sDefaultValue).ToString();
                bool bRemoveKey = false;
                if (sValue.Contains(m_sCWVersion))
                    bRemoveKey = true;
                else
                {
                    // Related titles are tried only when the main title does not match, and the
                    // search stops at the first hit.
                    foreach (string sTitle in m_sRelatedTitles)
                    {
                        if (sValue.Contains(sTitle))
                        {
                            bRemoveKey = true;
                            break;
                        }
                    }
                }

                if (bRemoveKey)
                    oListCATKeysToDelete.Add(sKeyPath);
                theSubKey.Close();
            }
            Key.Close();
            return;
        }

        /// <summary>
        /// Same search as GetCommandManagerKeys, but under Custom API Toolbars. It matches on the
        /// Title value against the version title only.
        /// </summary>
        private void GetCustomAPIToolbarKeys(string isSWVersion, ref List<string> oListCATKeysToDelete, bool ibWow6432Node, bool ibCAMSolids)
        {
            RegistryKey MyBaseRegistryKey = m_BaseRegistryKey;

            string sCWRegKey = "";
            string sTmp = isSWVersion;
            string sCAMVersion = sTmp.Replace("SolidWorks ", "CAMWorksSolids");
            if (ibWow6432Node)
            {
                if (ibCAMSolids)
                    sCWRegKey = "Software\\Wow6432Node\\" + sCAMVersion + "\\";
                else
                    sCWRegKey = "Software\\Wow6432Node\\SolidWorks\\";
            }
            else
            {
                if (ibCAMSolids)
                    sCWRegKey = "Software\\" + sCAMVersion + "\\";
                else
                    sCWRegKey = "Software\\SolidWorks\\";
            }

            // Unlike the CommandManager path, no context segment is appended; each child of this
            // key is one toolbar.
            string sCWRegKey1 = sCWRegKey + isSWVersion + "\\User Interface\\Custom API Toolbars";
            RegistryKey Key = MyBaseRegistryKey.OpenSubKey(sCWRegKey1);
            if (Key == null) return;

            int iNumSubKeys = Key.SubKeyCount;
            string[] subkeys = Key.GetSubKeyNames();
            // Same early exit as in GetCommandManagerKeys: no children, or a mismatch between the
            // count and the name array.
            if (iNumSubKeys < 1 || subkeys.GetLength(0) != iNumSubKeys) return;

            int i = 0;
            for (i = 0; i < iNumSubKeys; i++)
            {
                RegistryKey MyBaseRegistryKey1 = m_BaseRegistryKey;
                string sKeyPath = sCWRegKey1 + "\\" + subkeys[i];
                RegistryKey theSubKey = MyBaseRegistryKey1.OpenSubKey(sKeyPath);
                if (theSubKey == null) continue;

                string sDefaultValue = "";
                string sValue = theSubKey.GetValue("Title", sDefaultValue).ToString();

                // Case-sensitive substring match; related titles are not considered here.
                if (sValue.Contains(m_sCWVersion))
                    oListCATKeysToDelete.Add(sKeyPath);
                theSubKey.Close();
            }
            Key.Close();
            return;
        }
    }
}
