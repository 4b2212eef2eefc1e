USE passwordstate5;

INSERT INTO [SystemSettings] (Version, BuildNo, InitialisationVector) VALUES ('5.6', '5606', HEX(RANDOM_BYTES(16)));

INSERT INTO [AccountTypes] (AccountType, ImageFileName) VALUES
  ('Active Directory', 'activedirectory.png'), ('Windows', 'windows.png'), ('Linux', 'linux.png'), ('Database', 'database.png'),
  ('Web Site', 'website.png'), ('Network Device', 'networkdevice.png'), ('Email', 'email.png'), ('Other', 'lock.png');

INSERT INTO [PasswordStrengthPolicies] (PolicyName, PolicyDescription, MinimumLowerCaseCharacters, MinimumUpperCaseCharacters, MinimumNumericCharacters,
  MinimumSymbolCharacters, PreferredPasswordLength, RequiresUpperAndLowerCase, CalculationWeightings, PasswordStrengthCompliance, ComplianceMandatory)
  VALUES ('Default Policy', 'Default password strength policy', 1, 1, 1, 0, 12, 1, '50;15;15;20', 2, 0);

INSERT INTO [PasswordGenerators] (GeneratorName, GeneratorDescription) VALUES ('Default Generator', 'Default password generator options');

INSERT INTO [BadPasswords] (BadPassword) VALUES
  ('password'), ('password1'), ('passw0rd'), ('123456'), ('12345678'), ('123456789'), ('111111'), ('123123'), ('qwerty'), ('abc123'),
  ('letmein'), ('welcome'), ('admin'), ('login'), ('master'), ('monkey'), ('dragon'), ('sunshine'), ('iloveyou'), ('trustno1');

INSERT INTO [EmailTemplates] (Category, EmailSubject, EmailBody) VALUES
  ('Emergency Access - Login Page Accessed', 'Emergency Access login page opened', '<p>The Emergency Access login page at [SiteURL] was opened.</p>'),
  ('Emergency Access - Successful Login', 'Emergency Access login succeeded', '<p>Someone logged in to [SiteURL] with the Emergency Access account.</p>'),
  ('Emergency Access - Failed Login', 'Emergency Access login failed', '<p>A login with the Emergency Access account at [SiteURL] failed.</p>'),
  ('Delta Permissions Report', 'Permissions changed', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] changed the permissions of [SharedPasswordList].</p><p>[Details]</p>'),
  ('Password Viewed', 'Password viewed', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] viewed the password [SharedPassword] in [SharedPasswordList].</p>'),
  ('Password Copied To Clipboard', 'Password copied', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] copied the password [SharedPassword] in [SharedPasswordList].</p>'),
  ('Password Authentication Details', 'Your authentication details', '<p>Hi [ToFirstName],</p><p>[Details]</p><p>[SiteURL]</p>'),
  ('Daily Audit Report', 'Daily audit report', '<p>Hi [ToFirstName],</p><p>[Details]</p>'),
  ('Expiring Passwords Report', 'Expiring passwords report', '<p>Hi [ToFirstName],</p><p>[Details]</p>'),
  ('Failed Login Attempt', 'Failed login attempt', '<p>Hi [ToFirstName],</p><p>A login attempt by [FirstNameOwnership] [SurnameOwnership] failed. [Details]</p>'),
  ('Access Request', 'Access requested', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] asks for access to [SharedPasswordList] [SharedPassword]: [Details]</p><p>[SiteURL]</p>'),
  ('Handshake Approval Request', 'Handshake approval requested', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] asks you to approve access to [SharedPasswordList] [SharedPassword].</p><p>[SiteURL]</p>'),
  ('Password Reset Recommended', 'Password reset recommended', '<p>Hi [ToFirstName],</p><p>Access to [SharedPasswordList] [SharedPassword] changed; please reset its passwords.</p>'),
  ('Passwords Exported', 'Passwords exported', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] exported the passwords of [SharedPasswordList].</p>'),
  ('Password Navigation Tree Updated', 'Navigation tree updated', '<p>Hi [ToFirstName],</p><p>[FromFirstName] [FromSurname] moved [SharedPasswordList] in the navigation tree.</p>');

INSERT INTO [Licenses] (LicenseType) VALUES ('Client Access Licenses'), ('Annual Support');

INSERT INTO [UserAccountPolicies] (PolicyName, PolicyDescription) VALUES ('Default Policy', 'No settings enforced');

INSERT INTO [FeaturesAccess] (Feature) VALUES
  ('Password Generator Tab'), ('Expiring Passwords Tab'), ('Preferences Tab'), ('Auditing Tab'), ('Create Shared Password Lists'),
  ('Create Private Password Lists'), ('Create Password Folders'), ('Administer Password List Templates'), ('Administer Bulk Permissions'),
  ('Request Access to Password Lists'), ('Request Access to Individual Passwords'), ('Toggle All Password Lists Visibility'),
  ('Drag and Drop Password Lists in Navigation Tree');
