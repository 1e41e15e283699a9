#!/usr/bin/env bash
# Builds the program and starts it under Xvfb, with its own HOME and working folder in run/
# (outside src/: the program writes its data files, whose names hold backslashes, there).
# The same run/ is kept between starts, as a user's home is.
set -e
cd "$(dirname "$0")"
dotnet build src/New.vbproj -o run/bin -nologo -v q
mkdir -p run/home run/work
sed "s|SOUND_FILE|$PWD/run/work/sound.raw|" stubs/asoundrc > run/home/.asoundrc
mkdir -p run/home/.config/fontconfig && cp stubs/fonts.conf run/home/.config/fontconfig/fonts.conf
# The runtime under the program's name, so that AllowOnlyOneProcess sees a running copy by name.
mono=$(readlink -f "$(command -v mono)")
ln -f "$mono" run/bin/jcountdown2 2>/dev/null || cp -f "$mono" run/bin/jcountdown2
cd run/work
HOME="$PWD/../home" exec xvfb-run -a -s "-screen 0 1280x1024x24" ../bin/jcountdown2 ../bin/jcountdown2.exe "$@"
