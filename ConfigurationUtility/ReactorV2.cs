namespace ConfigurationUtility
{
    public partial class NCDLib
    {
        public partial class ReactorV2
        {
            /// <summary>
            /// The event names a stored event byte selects, by firmware: index 0 is "Do Nothing",
            /// then numbered events up to 254, so every byte but 255 (erased) has an entry.
            /// EventListSize_All is the highest index.
            /// </summary>
            public class MasterEventList_4_0_0
            {
                public const int EventListSize_All = 254;

                public static string[] EventList()
                {
                    string[] list = new string[EventListSize_All + 1];
                    list[0] = "Do Nothing";
                    for (int i = 1; i <= EventListSize_All; i++)
                    {
                        list[i] = "Event " + i;
                    }
                    return list;
                }
            }

            public class MasterEventList_4_0_3 : MasterEventList_4_0_0
            {
            }

            public class MasterEventList_4_0_5 : MasterEventList_4_0_0
            {
            }
        }
    }
}
