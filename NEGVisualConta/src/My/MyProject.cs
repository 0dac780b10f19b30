namespace NEGVisualConta.My {
    /// <summary>
    /// Entry point of the Visual Basic My objects that General.cs reaches as My.MyProject.Computer.
    /// </summary>
    internal static class MyProject {
        private static readonly MyComputer computer = new MyComputer();

        internal static MyComputer Computer {
            get { return computer; }
        }
    }
}
