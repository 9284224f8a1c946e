/*
 * Rewrites one tab-separated field in stored screen data rows of a database reached through an
 * ODBC DSN, cutting that field to its first character. Main sets the thread culture, exits if
 * another process of the same name is running, deletes the old log, opens the shared ADO
 * connection held in m_objADOCn and passes the database name to S1000_DBSetup_Update. That method
 * must run after the connection is open. It backs up the .mdb file, updates matching rows in one
 * transaction and, on error, rolls back, closes the connection, logs and ends the process.
 */
using System;
using System.IO;
using ADODB;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace NUTSUB115
{
    internal static class NUTSUB115
    {
        /// <summary>
        /// Shared by Main, which opens and closes it, and S1000_DBSetup_Update, which runs its
        /// transaction and queries on it; it is late-bound through dynamic.
        /// </summary>
        private static dynamic m_objADOCn;

        /// <summary>
        /// The log sits in the application's base directory, not the current directory.
        /// </summary>
        private static readonly string m_ErrLogFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NUTSUB115.log");

        [System.Runtime.CompilerServices.MethodImpl(
                System.Runtime.CompilerServices.MethodImplOptions.NoInlining |
                System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        [STAThread()]
        public static void Main()
        {
            try
            {
                string sDsnPath;
                string sDsnName;

                // Japanese culture with the Gregorian calendar governs later culture-dependent
                // conversions, such as the timestamp written to S1000_SYSUPDDATE.
                System.Globalization.CultureInfo JPCulture = new System.Globalization.CultureInfo("ja-JP", false);
                JPCulture.DateTimeFormat.Calendar = new System.Globalization.GregorianCalendar();
                System.Threading.Thread.CurrentThread.CurrentCulture = JPCulture;

                //二重起動チェック
                if (System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess().ProcessName).Length - 1 > 0)
                {
                    // The name lookup includes this process, so two matches give 2 - 1 > 0 and
                    // mean another instance is running.
                    WriteErrLog("異常終了：二重起動されている。" + "\r\n" + "再インストールを行ってください。");
                    Environment.Exit(0);
                }

                //エラーログファイルがあったら削除
                if (FileSystem.Dir(m_ErrLogFile, FileAttribute.Normal) != "") FileSystem.Kill(m_ErrLogFile);

                //ADOの処理
                sDsnName = "N_SEntryDtDB";
                sDsnPath = "DSN=" + sDsnName + ";pwd=<DB_PASSWORD>";

                m_objADOCn = new ADODB.Connection();
                // Open must succeed before the state check and before S1000_DBSetup_Update, which
                // calls BeginTrans on this connection.
                m_objADOCn.Open(sDsnPath);
                m_objADOCn.CursorLocation = ADODB.CursorLocationEnum.adUseClient;
                if (m_objADOCn.State != (int)ADODB.ObjectStateEnum.adStateOpen)
                {
                    WriteErrLog("異常終了：ＯＤＢＣのＤＳＮ情報が取得できません。" + "\r\n" + "再インストールを行ってください。");
                    return;
                }
                //DB名の取得
                sDsnName = (string)m_objADOCn.DefaultDatabase;
                //DB更新メイン処理の呼出し
                S1000_DBSetup_Update(sDsnName);

                // Not reached when an update fails, because S1000_DBSetup_Update then closes the
                // connection and ends the process itself.
                m_objADOCn.Close();
            }
            catch (Exception ex)
            {
                // Catches any failure in setup or in opening the connection.
                WriteErrLog("異常終了：" + ex.Message + "\r\n" + "再インストールを行ってください。");
            }
        }

        private static void WriteErrLog(string pStrMsg)
        {
            // StreamWriter without append truncates the file, so each call leaves only the latest
            // timestamped message.
            using (StreamWriter sw = new StreamWriter(m_ErrLogFile))
            {
                sw.Write(DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss "));
                sw.Write(pStrMsg);
                sw.Flush();
                sw.Close();
            }
        }

        //機能　：DB更新メイン処理。(手順商品モード変更)
        //戻り値：なし
        //引数　：strDsnPath	- データベース名
        //備考　：システム設定DBの手順商品モードを更新する。

        [System.Runtime.CompilerServices.MethodImpl(
                System.Runtime.CompilerServices.MethodImplOptions.NoInlining |
                System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
        private static void S1000_DBSetup_Update(string strDsnPath)
        {
            string strSQL;
            Recordset rsWork = new Recordset();
            int autoNo;
            string strGamenExe;
            string strGamenId;
            string strDBData;
            bool bChange;
            string dbdata = "";
            string[] strOrg;

            try
            {
                // Every update below runs inside this transaction.
                m_objADOCn.BeginTrans();
                strSQL = "SELECT S1000_AUTONO, S1000_GAMENEXE, S1000_GAMENID, S1000_DBDATA ";
                strSQL += "FROM S1000_DBDATATBL ";
                strSQL += "WHERE S1000_GAMENEXE = 'NSAA1A' OR S1000_GAMENEXE = 'NSAA2A'";

                // The result replaces the Recordset created above; only rows for the two screen
                // executables are read.
                rsWork = m_objADOCn.Execute(strSQL);

                //バックアップ作成
                if (!rsWork.EOF)
                {
                    // A backup is made only when at least one row matched and no backup of that
                    // name exists, so a rerun keeps the first copy; the name is DefaultDatabase
                    // with .mdb appended.
                    string strMdbFile = strDsnPath + ".mdb";
                    string strMdbFileBack = strDsnPath + "_Ver5.3.0.mdb";
                    if (!File.Exists(strMdbFileBack))
                    {
                        File.Copy(strMdbFile, strMdbFileBack);
                    }
                }

                while (!rsWork.EOF)
                {
                    autoNo = Conversions.ToInteger(rsWork.Fields["S1000_AUTONO"].Value);
                    strGamenExe = Information.IsDBNull(rsWork.Fields["S1000_GAMENEXE"].Value) ? string.Empty : Conversions.ToString(rsWork.Fields["S1000_GAMENEXE"].Value);
                    strGamenId = Information.IsDBNull(rsWork.Fields["S1000_GAMENID"].Value) ? string.Empty : Conversions.ToString(rsWork.Fields["S1000_GAMENID"].Value);
                    // Null text columns become empty strings, so an empty S1000_DBDATA splits into
                    // one empty element and is rewritten as an empty value.
                    strDBData = Information.IsDBNull(rsWork.Fields["S1000_DBDATA"].Value) ? string.Empty : Conversions.ToString(rsWork.Fields["S1000_DBDATA"].Value);
                    bChange = false;
                    dbdata = "";
                    strOrg = Strings.Split(strDBData, "\t");
                    // Rows splitting into more than 210 elements are left untouched; shorter
                    // matching rows are rewritten even when they are too short to reach the target
                    // index.
                    if (!(strOrg.Length > 210))
                    {
                        //NSAA1A
                        if ("NSAA1A".Equals(strGamenExe) && "0020".Equals(strGamenId))
                        {
                            bChange = true;
                            // The loop stops before the last element and adds a tab after each
                            // field kept, so "a\tb\t" splits to {"a","b",""} and is rebuilt as
                            // "a\tb\t".
                            for (int i = 0; i <= strOrg.Length - 2; i++)
                            {
                                // Only field 40 changes: "12" becomes "1", while an empty or
                                // one-character value is kept as it is.
                                if (i == 40)
                                {
                                    //手順商品モード変更
                                    if (Strings.Len(strOrg[i]) > 1)
                                    {
                                        dbdata += Strings.Left(strOrg[i], 1) + "\t";
                                    }
                                    else
                                    {
                                        dbdata += strOrg[i] + "\t";
                                    }
                                }
                                else
                                {
                                    dbdata += strOrg[i] + "\t";
                                }
                            }
                        }
                        //NSAA2A
                        if ("NSAA2A".Equals(strGamenExe) && "0020".Equals(strGamenId))
                        {
                            bChange = true;
                            for (int i = 0; i <= strOrg.Length - 2; i++)
                            {
                                // This is the same rebuild as for NSAA1A, but for NSAA2A the
                                // shortened field is at index 42.
                                if (i == 42)
                                {
                                    //手順商品モード変更
                                    if (Strings.Len(strOrg[i]) > 1)
                                    {
                                        dbdata += Strings.Left(strOrg[i], 1) + "\t";
                                    }
                                    else
                                    {
                                        dbdata += strOrg[i] + "\t";
                                    }
                                }
                                else
                                {
                                    dbdata += strOrg[i] + "\t";
                                }
                            }
                        }
                        //更新
                        if (bChange)
                        {
                            strSQL = "";
                            strSQL += " UPDATE S1000_DBDATATBL SET ";
                            // Single quotes are doubled so the rebuilt data stays inside the SQL
                            // string literal.
                            strSQL += "S1000_DBDATA = '" + dbdata.Replace("'", "''") + "'";
                            strSQL += ", S1000_SYSUPDDATE = '" + Conversions.ToString(DateAndTime.Now) + "'";
                            // The autonumber read from the current row selects the row to update.
                            strSQL += " WHERE S1000_AUTONO = " + Conversions.ToString(autoNo);
                            m_objADOCn.Execute(strSQL);
                        }
                    }
                    rsWork.MoveNext();
                }
                // The commit comes only after every row is processed, so a failure before it
                // undoes all updates in the catch.
                m_objADOCn.CommitTrans();
                rsWork.Close();
                rsWork = null;
            }
            catch (Exception ex)
            {
                // The updates run in one transaction, so an error leaves no row half updated.
                m_objADOCn.RollbackTrans();
                // Closing here and exiting means that Main's own Close and catch never run for
                // this failure.
                m_objADOCn.Close();
                WriteErrLog("異常終了：" + ex.Message + "\r\n" + "再インストールを行ってください。");
                Environment.Exit(0);
            }
        }
    }
}
