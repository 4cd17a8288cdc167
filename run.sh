#!/bin/bash
# Starts MelsaDex the way its users run it: builds what is needed, prepares the run folder in which
# the program's Windows paths (C:\MelsaDexDB\..., C:\MyPdfFiles\..., C:\UTPM\..., C:\WSUTPM\WSUTPM\...)
# resolve under MONO_IOMAP=all, creates the database from the shipped schema when it is absent,
# starts the stand-ins (SMTP server) and runs MelsaDex.exe under Mono; --prepare does all but the last.
set -e
ROOT="$(cd "$(dirname "$0")" && pwd)"
RUN="$ROOT/run"
cd "$ROOT"
make -s -C stubs/user32
dotnet build MelsaDex.sln -nologo -v q
mkdir -p "$RUN/C:/MelsaDexDB" "$RUN/C:/MyPdfFiles" "$RUN/C:/UTPM" "$RUN/C:/WSUTPM/WSUTPM"
DB="$RUN/C:/MelsaDexDB/NewMelsaDexDB.accdb"
# The trial-balance table is named TB + the two-digit year the program runs in.
[ -f "$DB" ] || sed "s/TB26/TB$(date +%y)/g" MelsaDex/src/NewMelsaDexDB.sql | sqlite3 "$DB"
# UTPM.exe is bundled into a native program, so that the process is named UTPM as the program
# checks; Mono's Process.Start drops the drive letter, so /UTPM points at the run folder's C:/UTPM.
[ -f "$RUN/C:/UTPM/UTPM.exe" ] || ( cd stubs/UTPM/bin/Debug/net48 && mkbundle --simple --i18n none -L /usr/lib/mono/4.5 --runtime /usr/bin/mono-sgen -o "$RUN/C:/UTPM/UTPM.exe" UTPM.exe >/dev/null )
ln -sfn "$RUN/C:/UTPM" /UTPM
bash stubs/smtp/setup.sh "$RUN/smtp-cert" "$RUN/mail" >/dev/null
# "./run.sh --prepare" stops here: the tests use the same stand-ins.
[ "$1" = "--prepare" ] && exit 0
cd "$RUN"
export MONO_IOMAP=all LANG=en_US.UTF-8
EXE="$ROOT/MelsaDex/src/bin/Debug/net48/MelsaDex.exe"
# Without a display it runs in Xvfb, with a window manager (the menus come back enabled when a
# screen closes, on its Activated event).
if [ -z "$DISPLAY" ]; then exec xvfb-run -a bash -c "jwm & exec mono '$EXE'"; else exec mono "$EXE"; fi
