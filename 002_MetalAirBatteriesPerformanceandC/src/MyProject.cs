namespace Metal_Air_Batteries___Performance_and_Cost_Estimation.My
{
    /// <summary>
    /// The part of VB's My namespace that the converted form still calls: My.MyProject.Forms hands
    /// out one instance of a form, made anew once the last one was closed.
    /// </summary>
    internal static class MyProject
    {
        internal static class Forms
        {
            private static global::Metal_Air_Batteries___Performance_and_Cost_Estimation.AboutBoxMAB_PACE aboutBox;

            internal static global::Metal_Air_Batteries___Performance_and_Cost_Estimation.AboutBoxMAB_PACE AboutBoxMAB_PACE
            {
                get
                {
                    if (aboutBox == null || aboutBox.IsDisposed)
                        aboutBox = new global::Metal_Air_Batteries___Performance_and_Cost_Estimation.AboutBoxMAB_PACE();
                    return aboutBox;
                }
            }
        }
    }
}
