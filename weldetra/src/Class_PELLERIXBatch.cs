/*
 * Hands the current article list and an import-file path to an external batch program, then ends
 * this application. Start writes the bound articles to a text file in the data folder when there
 * are any. It then writes the user name, the input workbook path and the article file path as
 * "key: value" lines to an ini file in the user app-data folder. It launches the executable with
 * that ini path as its only argument, and shows any launch error in a message box.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;
using System.IO;

namespace weldetra
{
    public class Class_PELLERIXBatch
    {
        public void Start()
        {
            string RunObj, Obj;

            string ArtHost_txt = Form1.DataPfad + @"\artikel.txt";

            //--> das ist nicht unbedingt zwingend für PELLERIX_Batch
            if (string.IsNullOrEmpty(ArtHost_txt))
            {
                return;
            }

            //--> Importdatei
            string XlsImportfile = Form1.DataPfad + @"\buchung.xls";

            //--> das ist nicht unbedingt zwingend für PELLERIX_Batch
            if (string.IsNullOrEmpty(XlsImportfile))
            {
                return;
            }

            //--> start-datei für PELLERIX_Batch
            Obj = Application.UserAppDataPath + @"\pellerix_batch_start.ini";

            // The article file is rewritten only when the binding source has rows; with zero rows
            // any earlier file is left as it is.
            if (My.MyProject.Forms.Form1.BindingSource1.Count > 0)
            {
                Module1.SaveArticleToTXT(My.MyProject.Forms.Form1.BindingSource1, ArtHost_txt, Form1.XlsDelimiter);
            }

            //--> aus params/artikel Datei erstellen
            File.WriteAllLines(Obj, new[]
            {
                "User: "  + My.MyProject.Forms.Form1.TextBoxUser.Text,
                "InputData: " + XlsImportfile,
                "ArtHostFile: " + ArtHost_txt
            });

            RunObj = Form1.SoftwarePfad + @"\PELLERIX_Batch\pellerix_batch-us.exe";

            //--> exe starten und die start datei an PELLERIX_Batch mitgeben
            try
            {
                // The quotes keep a path that contains spaces together as a single argument.
                Process.Start(RunObj, $"\"{Obj}\"");
            }
            catch (Exception e)
            {
                MessageBox.Show(e.Message + "\r\n" + RunObj, My.MyProject.Forms.Form1.ButtonItem21.Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
            }

            //--> programm wird beendet
            Form1.AppBeenden();
        }
	}
}
