namespace dalsavo
{
    /// <summary>
    /// One pattern or test length dial position, by name.
    /// </summary>
    public class ParamTableEntry
    {
        private string name;

        public string Name
        {
            get { return name; }
            set { name = value; }
        }
    }
}
