namespace MortgageReduction2012 {
    /// <summary>
    /// Each enum is assigned a number 0, 1, 2 etc based on where they appear in the list.
    /// </summary>
    public enum ProgressWindow {
        /// <summary>
        /// Inserting or reordering members here shifts the numbers of all later ones.
        /// </summary>
        Step1,      //0
        Step2,      //1
        Step3,      //2
        Journey,    //3
        JourneyFax, //4
    }
}
