/* Stand-in for user32's GetInputState, the one user32 function the program declares
   (001 App.Grids.MainForm). Mono's message queue can't be read from here, so it always answers
   that input is waiting: each record pass then pumps events after every record. */
int GetInputState(void)
{
    return 1;
}
