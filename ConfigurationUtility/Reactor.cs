using System.Windows.Forms;

namespace ConfigurationUtility
{
    /// <summary>
    /// "Reactor Class Controllers Configuration" and "Taralist Class Controllers Configuration".
    /// </summary>
    public class Reactor : Form
    {
        public bool CallFromBase;
        public NCD.NCDComponent NCD1;

        public Reactor()
        {
            Text = "Reactor Class Controllers Configuration";
        }
    }
}
