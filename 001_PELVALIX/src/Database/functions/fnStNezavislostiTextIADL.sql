-- params: @body
-- returns: varchar(35)
-- The degree of (in)dependence that the IADL test's points mean: 80 independent, 45–75 partly dependent, up to 40 dependent.
CASE WHEN @body >= 80 THEN 'nezávislý' WHEN @body >= 45 THEN 'částečně závislý' ELSE 'závislý' END
