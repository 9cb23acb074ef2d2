/* Stand-in for kernel32's GetVolumeInformationA, the drive serial that 002's licence check
   (Dialer.ActivationForm) reads. No drive serial is given here: the call always fails (returns 0)
   and writes nothing, so the check refuses as it does when the serial can't be read. */
int GetVolumeInformationA(const char *rootPathName, char *volumeNameBuffer, int volumeNameSize,
                          int *volumeSerialNumber, int *maximumComponentLength, int *fileSystemFlags,
                          char *fileSystemNameBuffer, int fileSystemNameSize)
{
    (void)rootPathName; (void)volumeNameBuffer; (void)volumeNameSize; (void)volumeSerialNumber;
    (void)maximumComponentLength; (void)fileSystemFlags; (void)fileSystemNameBuffer; (void)fileSystemNameSize;
    return 0;
}
