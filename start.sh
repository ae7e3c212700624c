#!/bin/bash
# Starts WinRFCalc on this machine: builds it, installs the support files where the program reads them (IconFile...)
# (MONO_IOMAP maps "\WinRFCalc\..." to /WinRFCalc/...), points the time server's name at this
# machine and starts the time-server stand-in there, then runs the program (under xvfb-run with the
# openbox window manager when there is no display). "source start.sh prepare" does all but the last step.
cd "$(dirname "${BASH_SOURCE[0]}")"
export MONO_IOMAP=all
dotnet build -v q -nologo src/WinRFCalc.vbproj || exit 1
dotnet build -v q -nologo stubs/TimeServer/TimeServer.vbproj || exit 1
mkdir -p /WinRFCalc
cp -r Supportfiles Reports /WinRFCalc/
# Windows finds \WinRFCalc\supportfiles\... (lower case, as parts of the program write it) in the same folder.
[ -e /WinRFCalc/supportfiles ] || ln -s Supportfiles /WinRFCalc/supportfiles
# The folders that the file dialogs start in and that nothing else creates.
mkdir -p /WinRFCalc/Supportfiles/RFimmunity/Radiated /WinRFCalc/Supportfiles/DSP/FIRcoef /WinRFCalc/Supportfiles/DSP/FIRdesigns
grep -q " time.nist.gov" /etc/hosts || echo "127.0.0.1 time.nist.gov" >> /etc/hosts
pgrep -f TimeServer.exe > /dev/null || (mono stubs/TimeServer/bin/Debug/net48/TimeServer.exe > /dev/null 2>&1 &)
if [ "$1" != prepare ]; then
    if [ -n "$DISPLAY" ]; then
        mono src/bin/Debug/net48/WinRFCalc.exe
    else
        xvfb-run -a bash -c "openbox > /dev/null 2>&1 & sleep 1; mono src/bin/Debug/net48/WinRFCalc.exe"
    fi
fi
