#!/usr/bin/env bash
# Builds the program and starts it under Xvfb, with its own HOME and working folder in run/
# (outside src/: the program writes its data files, whose names hold backslashes, there).
# The same run/ is kept between starts, as a user's home is.
set -e
cd "$(dirname "$0")"
dotnet build src/New.vbproj -o run/bin -nologo -v q
mkdir -p run/home run/work
sed "s|SOUND_FILE|$PWD/run/work/sound.raw|" stubs/asoundrc > run/home/.asoundrc
cd run/work
HOME="$PWD/../home" exec xvfb-run -a -s "-screen 0 1280x1024x24" mono ../bin/jcountdown2.exe "$@"
