/*
 * Holds the names and paths of a database's data file and log file.
 */
namespace DbProcesses.Models
{
    internal class DataFileInfo
    {
        public string MdfFileName { get; set; }

        public string MdfFilePath { get; set; }

        public string LdfFileName { get; set; }

        public string LdfFilePath { get; set; }
    }
}
