namespace MortgageReduction2012.Properties {
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
    internal class Resources {
        private static global::System.Resources.ResourceManager resourceMan;
        private static global::System.Globalization.CultureInfo resourceCulture;
        [global::System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")]
        internal Resources() {
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if (object.ReferenceEquals(resourceMan, null)) {
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("MortgageReduction2012.Properties.Resources", typeof(Resources).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }
        internal static System.Drawing.Bitmap Bored_Rep_Down {
            get {
                object obj = ResourceManager.GetObject("Bored_Rep_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Bored_Rep_Over {
            get {
                object obj = ResourceManager.GetObject("Bored_Rep_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Bored_Rep_Static {
            get {
                object obj = ResourceManager.GetObject("Bored_Rep_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap car {
            get {
                object obj = ResourceManager.GetObject("car", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap countdown_fax {
            get {
                object obj = ResourceManager.GetObject("countdown_fax", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Delay_Down {
            get {
                object obj = ResourceManager.GetObject("Delay_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Delay_Over {
            get {
                object obj = ResourceManager.GetObject("Delay_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Delay_Static {
            get {
                object obj = ResourceManager.GetObject("Delay_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Difficult_Rep_Down {
            get {
                object obj = ResourceManager.GetObject("Difficult_Rep_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Difficult_Rep_Over {
            get {
                object obj = ResourceManager.GetObject("Difficult_Rep_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Difficult_Rep_Static {
            get {
                object obj = ResourceManager.GetObject("Difficult_Rep_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Finish_Bad_BG {
            get {
                object obj = ResourceManager.GetObject("Finish_Bad_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Finish_Good_BG {
            get {
                object obj = ResourceManager.GetObject("Finish_Good_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap First_30_Days_BG {
            get {
                object obj = ResourceManager.GetObject("First_30_Days_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Gather_Documents_BG {
            get {
                object obj = ResourceManager.GetObject("Gather_Documents_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Green_Light_Down {
            get {
                object obj = ResourceManager.GetObject("Green_Light_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Green_Light_Over {
            get {
                object obj = ResourceManager.GetObject("Green_Light_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Green_Light_Static {
            get {
                object obj = ResourceManager.GetObject("Green_Light_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap journey_30_days {
            get {
                object obj = ResourceManager.GetObject("journey_30_days", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap journey_30_fax {
            get {
                object obj = ResourceManager.GetObject("journey_30_fax", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap journey_60_days {
            get {
                object obj = ResourceManager.GetObject("journey_60_days", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap journey_60_fax {
            get {
                object obj = ResourceManager.GetObject("journey_60_fax", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Listen_Down {
            get {
                object obj = ResourceManager.GetObject("Listen_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Listen_Over {
            get {
                object obj = ResourceManager.GetObject("Listen_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Listen_Static {
            get {
                object obj = ResourceManager.GetObject("Listen_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Icon MR_Icon_24x24 {
            get {
                object obj = ResourceManager.GetObject("MR_Icon_24x24", resourceCulture);
                return ((System.Drawing.Icon)(obj));
            }
        }
        internal static System.Drawing.Bitmap Nice_Rep_Down {
            get {
                object obj = ResourceManager.GetObject("Nice_Rep_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Nice_Rep_Over {
            get {
                object obj = ResourceManager.GetObject("Nice_Rep_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Nice_Rep_Static {
            get {
                object obj = ResourceManager.GetObject("Nice_Rep_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap no_button {
            get {
                object obj = ResourceManager.GetObject("no_button", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap OK_Down {
            get {
                object obj = ResourceManager.GetObject("OK_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap OK_over {
            get {
                object obj = ResourceManager.GetObject("OK_over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap OK_Static {
            get {
                object obj = ResourceManager.GetObject("OK_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap PlayBackground {
            get {
                object obj = ResourceManager.GetObject("PlayBackground", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap PlayPause {
            get {
                object obj = ResourceManager.GetObject("PlayPause", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap PlayPlay {
            get {
                object obj = ResourceManager.GetObject("PlayPlay", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap PlayStop {
            get {
                object obj = ResourceManager.GetObject("PlayStop", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Red_Light_Down {
            get {
                object obj = ResourceManager.GetObject("Red_Light_Down", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Red_Light_Over {
            get {
                object obj = ResourceManager.GetObject("Red_Light_Over", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Red_Light_Static {
            get {
                object obj = ResourceManager.GetObject("Red_Light_Static", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Start_BG {
            get {
                object obj = ResourceManager.GetObject("Start_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Step_1_BG {
            get {
                object obj = ResourceManager.GetObject("Step_1_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Step_2_BG {
            get {
                object obj = ResourceManager.GetObject("Step_2_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap Step_3_BG {
            get {
                object obj = ResourceManager.GetObject("Step_3_BG", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap video_tut_screen_nobuttons {
            get {
                object obj = ResourceManager.GetObject("video_tut_screen_nobuttons", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        internal static System.Drawing.Bitmap yes_button {
            get {
                object obj = ResourceManager.GetObject("yes_button", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
    }
}
