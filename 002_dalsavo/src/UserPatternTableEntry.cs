namespace dalsavo
{
    /// <summary>
    /// A user pattern: the name chosen on the pattern dial, the pattern file and its type.
    /// </summary>
    public class UserPatternTableEntry
    {
        private string userName;
        private string fileName;
        private string type;

        public string UserName
        {
            get { return userName; }
            set { userName = value; }
        }

        public string FileName
        {
            get { return fileName; }
            set { fileName = value; }
        }

        public string Type
        {
            get { return type; }
            set { type = value; }
        }
    }
}
