#!/bin/bash
# Setup step of the program on this machine (Linux, Mono), run once after the build:
#   ./setup.sh [program folder]      (default: src/bin/Debug/net48)
# 1. Installs the Office stand-in (compiled into the program, stubs/Office) the way the program
#    looks for Office: writes into Mono's registry the entries that Windows and an Office 2010
#    install make and that frmLogin.GetOfficeVersion / SetCandidateLanguage read.
# 2. Makes the program's Windows drive paths meet in its folder (see README, "Paths").
set -euo pipefail
mkdir -p "${1:-$(dirname "$0")/src/bin/Debug/net48}"
dir=$(cd "${1:-$(dirname "$0")/src/bin/Debug/net48}" && pwd)

csharp -e '
var paths = @"SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\";
Microsoft.Win32.Registry.LocalMachine.CreateSubKey(paths + "WORDPAD.EXE").SetValue("", @"C:\Program Files\Windows NT\Accessories\WORDPAD.EXE");
Microsoft.Win32.Registry.LocalMachine.CreateSubKey(paths + "Winword.exe").SetValue("", @"C:\Program Files\Microsoft Office\Office14\WINWORD.EXE");
Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("Word.Document.12").SetValue("", "Microsoft Word Document");
var lang = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(@"Software\Microsoft\Office\14.0\Common\LanguageResources");
lang.SetValue("UILanguage", 1033); lang.SetValue("HelpLanguage", 1033);
var intl = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(@"Control Panel\International");
intl.SetValue("sLanguage", "ENU"); intl.SetValue("sShortDate", "dd/MM/yyyy");
' | (! grep .)
echo "registry entries written"

# 2. Drive paths. Under MONO_IOMAP=all, with the program's folder as working folder, Mono opens,
#    creates and deletes "C:\x\y" as the nested path C:/x/y there, but tests the existence of a
#    relative path by its literal name "C:\x\y". Each drive folder that the program tests (its own
#    strings in src/) gets a link of that literal name to the nested path. The drive files whose
#    existence it tests are listed in "drive files.txt": the Office stand-in gives a file it saves
#    the listed names that are its path but for case (a link made before would exist unsaved).
src=$(cd "$(dirname "$0")" && pwd)/src
cd "$dir"
mkdir -p C:
link() { [ -L "$1" ] || ln -s "$2" "$1"; }
for win in $(grep -ohP 'strDirectory( As String)? = "\K[cC]:\\[^"\\]+' "$src"/*.vb | sort -u); do
    folder=${win#?:\\}
    link "$win" "C:/$folder"
    [ "${folder,,}" = "$folder" ] || link "C:/${folder,,}" "$folder"
done
grep -ohP 'FileExists\("\K[cC]:\\[^"]+' "$src"/*.vb | sort -u > "drive files.txt"
echo "drive-path links made in $dir"
