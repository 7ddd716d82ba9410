// Makes the program's data file from the database text: the tables and seed rows in
// PCInvXE.vsql3, then the stored procedures in Create_Procs.vsql3, run through the VistaDB
// stand-in as the program runs them.
using System;
using System.IO;
using VistaDB.Provider;

namespace MakeDatabase
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            string sSource = args[0];
            string sTarget = args[1];
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(sTarget)));
            File.WriteAllBytes(sTarget, new byte[0]);
            VistaDBConnection oConn = new VistaDBConnection("Data Source = " + sTarget);
            oConn.Open();
            foreach (string sFile in new[] { "PCInvXE.vsql3", "Create_Procs.vsql3" })
                new VistaDBCommand(File.ReadAllText(Path.Combine(sSource, sFile)), oConn).ExecuteNonQuery();
            oConn.Close();
            Console.WriteLine("Made " + sTarget);
            return 0;
        }
    }
}
