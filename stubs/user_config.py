"""Stand-in for the user settings file that .NET keeps on Windows, used by stubs/start. Mono's
settings provider saves a setting that was never changed as empty text, so this seeds Mono's
user.config of the program with each setting's default from src/My/Settings.Designer.vb (where
the file lacks it), and sets update_url in it: to the given address, or with none to its default.
Usage: python3 user_config.py EXE [ADDRESS]"""
import hashlib, os, re, sys
import xml.etree.ElementTree as ET

exe = sys.argv[1]
root_dir = os.path.dirname(os.path.dirname(os.path.abspath(__file__)))
designer = open(os.path.join(root_dir, 'src', 'My', 'Settings.Designer.vb')).read()
defaults = dict((name, value) for value, name in re.findall(
    r'DefaultSettingValueAttribute\("([^"]*)"\)>\s*_\s*Public Property (\w+)', designer))
data = os.environ.get('XDG_DATA_HOME') or os.path.expanduser('~/.local/share')
path = os.path.join(data, 'AutomaticShutdownN', 'AutomaticShutdownN.exe_Url_'
                    + hashlib.sha1(('file://' + exe).encode()).hexdigest(), 'user.config')
if not os.path.exists(path):
    os.makedirs(os.path.dirname(path), exist_ok=True)
    with open(path, 'w') as f:
        f.write('''<?xml version="1.0" encoding="utf-8"?>
<configuration>
  <configSections>
    <sectionGroup name="userSettings" type="System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">
      <section name="Automatic_Shutdown_N.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" requirePermission="false" />
    </sectionGroup>
  </configSections>
  <userSettings><Automatic_Shutdown_N.My.MySettings /></userSettings>
</configuration>
''')
tree = ET.parse(path)
settings = tree.getroot().find('userSettings/Automatic_Shutdown_N.My.MySettings')
for name, value in defaults.items():
    if settings.find("setting[@name='%s']" % name) is None:
        setting = ET.SubElement(settings, 'setting', name=name, serializeAs='String')
        ET.SubElement(setting, 'value').text = value
settings.find("setting[@name='update_url']/value").text = sys.argv[2] if len(sys.argv) > 2 else defaults['update_url']
tree.write(path, encoding='utf-8', xml_declaration=True)
